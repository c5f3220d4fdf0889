' Reads colour-sensor measurement history from a connected device using escape-prefixed text
' commands. Each 8-byte record becomes R, G and B readings plus a judge code, which are plotted on
' a sensor chart and a max/min gain chart and can also be logged to a CSV file. cmdStart_Click
' drives the device path: it asks for dump sizes, aligns the start address, then reads blocks
' until it meets an end marker, a record limit or Stop, passing each record to dataTableAppend and
' WriteToFile before GraphBindData rebinds both charts. cmdStart2_Click replots a CSV written
' earlier, while the scale TrackBar, curPos and stScale keep the two charts' X views in step.
' dataTableInit must build the table columns at Load before any row is appended, and the remaining
' routines dump command, bitmap header and checksum replies to files named from FileName.
Option Explicit On

Imports System.IO
Imports System.IO.StreamWriter
Imports System.Drawing.Color
Imports System.Drawing.SystemColors
Imports System.Runtime.InteropServices
Imports System.Math
Imports System.Text
Imports DS2Tools.GetCvPort
Imports System.Windows.Forms.DataVisualization.Charting

Friend Class frmSensorMeasHist
    Inherits System.Windows.Forms.Form
    Dim TxCnt As Short

    ''' <summary>
    ''' Start of the record area, parsed as hex in cmdStart_Click; the byte offset from TextBox1 is
    ''' added to it.
    ''' </summary>
    Const READ_STA_PTR As String = "0c7fe180"
    Const READ_END_PTR As String = "0cffb400"
    ''' <summary>
    ''' A record whose three 16-bit colour fields all read as this hex text, with a judge byte of
    ''' FF, marks the end of the recorded data.
    ''' </summary>
    Const READ_END_DAT As String = "FFFF"
    Dim read_add As Long
    ''' <summary>
    ''' Buffer length passed with each command call; ReadBuffer and the block buffer in
    ''' cmdStart_Click are sized from it.
    ''' </summary>
    Const BUFFER_SIZE As Long = 4096

    ''' <summary>
    ''' Text replies from the command calls are read back out of this string with Mid, starting at
    ''' character 1.
    ''' </summary>
    Dim ReadBuffer As String = New String(ControlChars.NullChar, BUFFER_SIZE)
    Dim ByteArray(4096) As Byte

    ''' <summary>
    ''' Section codes passed to FileOutBmpChkSum, which turns codes 1 to 6 into a section label;
    ''' code 7 marks a continuation chunk that is written without a label.
    ''' </summary>
    Const COMMAND_DATA As Integer = 0                   ' ¼ÝéÌóMpobt@
    Const BMP_CHKSUM_Y_YOKO As Integer = 1              ' YÌbmpf[^(¡) `FbZÊ pobt@
    Const BMP_CHKSUM_Y_TATE As Integer = 2              ' YÌbmpf[^(c) `FbZÊ pobt@
    Const BMP_CHKSUM_M_YOKO As Integer = 3              ' }[ÌbmpoCechfbNTÊ pobt@
    Const BMP_CHKSUM_M_TATE As Integer = 4              ' }[ÌbmpoCechfbNTÊ pobt@
    Const BMP_CHKSUM_C_YOKO As Integer = 5              ' VAÌbmpoCechfbNTÊ pobt@
    Const BMP_CHKSUM_C_TATE As Integer = 6              ' VAÌbmpoCechfbNTÊ pobt@
    Const BMP_CHKSUM_CONTINU As Integer = 7

    ''' <summary>
    ''' Loop bounds for the three colour passes; each value also appears as the last digit of the
    ''' 8-digit colour argument "0000000n".
    ''' </summary>
    Const BMP_Y = 1
    Const BMP_M = 2
    Const BMP_C = 3

    ''' <summary>
    ''' Set by the Stop button or by the read loop itself; cmdStart_Click checks it before each
    ''' block read, so a Stop click takes effect only after the block in progress has been parsed.
    ''' </summary>
    Dim stop_flg As Boolean
    Dim timer_count As Long
    ''' <summary>
    ''' Number of the next record to append; it starts at the typed record offset and also drives
    ''' the scale bar and the charts' centre position.
    ''' </summary>
    Dim get_line As Long
    ''' <summary>
    ''' Full path of the last text file opened for reading or writing; the .dat writers append
    ''' suffixes to it, so TextFileOpen or TextFileOpen2 must have run first.
    ''' </summary>
    Dim FileName As String
    Private Const UINT32_MAX As UInt32 = &HFFFFFFFFUI
    ''' <summary>
    ''' Byte offset and byte count taken from TextBox1 and TextBox2 (records times 8).
    ''' </summary>
    Dim SetBeginAddress As UInt32
    Dim SetDataSize As UInt32
    Dim BeginAddress As UInt32
    Dim FileSaveOffset As UInt32
    Dim FileSaveSize As UInt32
    Dim GetDataSize As UInt32
    Dim EndAddress As UInt32
    ''' <summary>
    ''' Decimal values from the first two 8-character fields of the dump info reply.
    ''' </summary>
    Dim MaxDumpSize As UInt32
    Dim UnitDumpSize As UInt32
    ''' <summary>
    ''' Mask that clears the low bits of BeginAddress; see cmdStart_Click.
    ''' </summary>
    Dim MemAlign As UInt32
    Dim SetDumpSize As UInt32
    Dim GetUnicode As UShort
    Dim GetCode As Int32
    Dim TestCode() As Byte

    ''' <summary>
    ''' LogPathName and LogFileName_W name the CSV written by WriteToFile; the pair ending in 2
    ''' names the CSV read by cmdStart2_Click.
    ''' </summary>
    Public LogPathName As String
    Public LogFileName_W As String
    Public LogPathName2 As String
    Public LogFileName_W2 As String
    Public sw As StreamWriter
    Public sr As StreamReader
    ' Data row input value
    Public bOpened As Integer = 0   '0=closed, 1=opened other=error
    ''' <summary>
    ''' One CSV line as read by cmdStart2_Click: the record number followed by the four values
    ''' WriteToFile writes after it.
    ''' </summary>
    Private Structure ribon_Sensor
        Dim time As String
        Dim Red As Single
        Dim Green As Single
        Dim Bule As Single
        Dim RGBJudg As Single
    End Structure
    Private sd() As ribon_Sensor
    ' data table
    Public stDt As New DataTable
    Public stRow As DataRow
    ' data table Gain
    Public stDtGain As New DataTable
    Public stRowGain As DataRow
    ' Data Max vaule work area
    Public stMaxValue(3) As Integer
    ' graph
    Public Const cnNumOfDisplay As Integer = 100 ' sensor 1:200, Gain Chart 1:500
    Public Const cnJudgeY As String = "Yerrow"
    Public Const cnJudgeM As String = "Mazenda"
    Public Const cnJudgeC As String = "Cyan"
    Public Const cnJudgeB As String = "Black"
    Public Const cnJudgeOp As String = "Op"
    Public Const cnJudgeUnknown As String = "Unknown"
    ''' <summary>
    ''' Record number at the centre of the sensor chart view; TrackBarScale_Scroll recentres on it.
    ''' </summary>
    Private curPos As Integer
    ''' <summary>
    ''' Width of both charts' X views in records; the TrackBar steps it through 120·2^n or 1000·2^n
    ''' values.
    ''' </summary>
    Public stScale As Integer = 64000
	''' <summary>
	''' Restores the log folder and file name from the settings saved by the Browse buttons, creates
	''' the folder if it is missing, and builds the table columns.
	''' </summary>
	Private Sub frmSensorMeasHist_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        txtPrinterName.Text = "CW-02"
        cmdStop.Enabled = False
        LogFileName_W = txtLogFileName.Text
        ' The default folder is the company and product folder under the user's application data,
        ' and the default file name is "color.csv".
        LogPathName = GetSetting(My.Application.Info.Title, _
                            "Setting", "PathName", _
                            Environment.GetFolderPath( _
                            Environment.SpecialFolder.ApplicationData) _
                            & "\" & Application.CompanyName _
                            & "\" & Application.ProductName)
        LogFileName_W = GetSetting(My.Application.Info.Title, _
                            "Setting", "FileName", "color.csv")
        txtLogFileName.Text = LogFileName_W
        If Not Directory.Exists(LogPathName) Then
            Directory.CreateDirectory(LogPathName)
        End If
        ' Columns are added only here. Later runs clear rows with dataTableClean and never re-add
        ' columns, because adding a column name twice throws.
        dataTableInit()

    End Sub

    ' ¼ÝéssÄèÌ¿²Ìñð¶¬
    Function SetCommandStr(ByRef s1 As String, ByRef s2 As String, ByRef ar As Integer) As String
        ' Builds ESC, "P", the first field padded to 6, the second padded to 16, then an
        ' 8-character argument: eight spaces when ar is negative, otherwise ar as zero-padded
        ' decimal. For example ("MNT_RD", "COMMAND_DATA", 8) gives 32 characters ending in
        ' "00000008". Fields longer than their width are not cut, so they shift the later fields.
        Dim TmpStr As String
        TmpStr = ChrW(27) & "P" & s1.PadRight(6, " ") & s2.PadRight(16, " ")

        ' ãÊ`FbNoCgðlÊpÉg£·é©tO
        If (ar < 0) Then
            SetCommandStr = TmpStr & Space(8)
        Else
            ' ãÊ`FbNoCgæ¾pR}hðÝè`® AR=¿²ÌñÌF0ÈO]Ì
            SetCommandStr = TmpStr & Format(ar, "00000000")
        End If
    End Function

    ' ¼ÝéÌóMo[Wãÿ
    Private Function GetCommandData() As Boolean
        ' Sends the command-data read with a blank argument and saves the text reply to the
        ' _com.dat file; a negative reply count or a write failure returns False.
        Dim HostCmd As String
        Dim Result As Long
        Dim ret As Boolean

        ' ARÅæ¾·é¿²Ìñ "MNT_RD", "COMMAND_DATE", -1 = ãÊ`FbNoCg -> "-1"(0x2D)
        '                                         0 = ãÊ`FbNoCgÈ¢ -> "00"(0x2D00)
        HostCmd = SetCommandStr("MNT_RD", "COMMAND_DATA", -1)
        ' A negative count means the read failed; otherwise it is the number of reply characters
        ' that FileOutCommand copies out of ReadBuffer.
        Result = Cx2Stat.CvGetCommandEX(CvPort, HostCmd, Len(HostCmd), ReadBuffer, BUFFER_SIZE)
        If Result < 0 Then
            MsgBox("読込みエラー")
            GoTo err_handler
        End If
        ret = FileOutCommand(Result)
        If ret = False Then
            GoTo err_handler
        End If
        GetCommandData = True
        Exit Function
err_handler:
        GetCommandData = False
    End Function

    ' bmpt@Cwb_No.0ðóM
    ' ÊF
    ' 0000 (No Color) : ¤óÇ
    ' 0001 (Y Color)  : ¤óÇ
    ' 0002 (M Color)  : ¤óÇ
    ' 0003 (C Color)  : ¤óÇ
    ' 0004 (OP Color) : ¤óÇ

    Private Function GetBmpHeder() As Boolean
        Dim HostCmd As String
        Dim Result As Long
        Dim retOuput As Boolean
        Dim fname As String
        Dim colorArg As String
        Dim idx As Byte

        fname = FileName & "_bmp_hd.dat"
        ' File number 1 is opened here, before the loop, because FileOutBmpHeader writes into it
        ' without opening it. The Y, M and C replies land one after another in the same
        ' _bmp_hd.dat, and the file is closed on both the success and error paths.
        FileOpen(1, fname, OpenMode.Binary)
        For idx = BMP_Y To BMP_C
            If idx = BMP_Y Then
                colorArg = "00000001"
            ElseIf idx = BMP_M Then
                colorArg = "00000002"
            Else
                colorArg = "00000003"
            End If
            ' Same layout as SetCommandStr (6-character command, 16-character section name,
            ' "00000008"), followed by the colour number as a further 8 digits.
            HostCmd = ChrW(27) & "PMNT_RD" & "BMP_HEAD_ASCII  " & "00000008" & colorArg
            Result = Cx2Stat.CvGetCommandEX(CvPort, HostCmd, Len(HostCmd), ReadBuffer, BUFFER_SIZE)
            If Result < 0 Then
                MsgBox("読込みエラー")
                GoTo err_handler
            End If
            retOuput = FileOutBmpHeader(idx, Result)
            If retOuput = False Then
                GoTo err_handler
            End If
        Next idx
        GetBmpHeder = True
        FileClose(1)
        Exit Function

err_handler:
        FileClose(1)
        GetBmpHeder = False
    End Function

    Private Function GetBmpCheckSum() As Long
        Dim Result As Long
        Dim idx As Byte
        Dim sectionCode As Byte
        Dim tateCode As Byte
        Dim yokoCode As Byte
        Dim retOutput As Boolean
        Dim HostCmd As String
        Dim colorArg As String

        ' Returns -1 once all three colours have been read and written, and 0 at the first
        ' failure. Each colour's YOKO checksums may span several replies, while its TATE checksums
        ' come in a single reply.
        For idx = BMP_Y To BMP_C
            If idx = BMP_Y Then
                yokoCode = BMP_CHKSUM_Y_YOKO
                tateCode = BMP_CHKSUM_Y_TATE
                colorArg = "00000001"
            ElseIf idx = BMP_M Then
                yokoCode = BMP_CHKSUM_M_YOKO
                tateCode = BMP_CHKSUM_M_TATE
                colorArg = "00000002"
            Else
                yokoCode = BMP_CHKSUM_C_YOKO
                tateCode = BMP_CHKSUM_C_TATE
                colorArg = "00000003"
            End If


            HostCmd = ChrW(27) & "PMNT_RD" & "BMP_CS_YOKO_ASC " & "00000008" & colorArg
            ' The first chunk carries the colour's YOKO label; later chunks use
            ' BMP_CHKSUM_CONTINU, so the file holds one label followed by all of that colour's
            ' chunks.
            sectionCode = yokoCode
            Do

                Result = Cx2Stat.CvGetCommandEX(CvPort, HostCmd, Len(HostCmd), ReadBuffer, BUFFER_SIZE)
                If Result < 0 Then
                    MsgBox("読込みエラー")
                    GoTo err_handler
                End If
                retOutput = FileOutBmpChkSum(sectionCode, Result)
                If retOutput = False Then
                    GoTo err_handler
                End If
                ' A reply shorter than 2048 characters is taken as the last chunk; anything longer
                ' asks for more with the YOKO2 command. Replies of 2048, 2048 and 900 characters,
                ' for example, take three requests.
                If Result < 2048 Then
                    Exit Do
                End If
                sectionCode = BMP_CHKSUM_CONTINU
                HostCmd = ChrW(27) & "PMNT_RD" & "BMP_CS_YOKO2_ASC" & "00000008" & colorArg

            Loop

            ' CboÌR}h
            HostCmd = ChrW(27) & "PMNT_RD" & "BMP_CS_TATE_ASC " & "00000008" & colorArg
            Result = Cx2Stat.CvGetCommandEX(CvPort, HostCmd, Len(HostCmd), ReadBuffer, BUFFER_SIZE)
            If Result < 0 Then
                MsgBox("読込みエラー")
                GoTo err_handler
            End If
            ' The TATE section for this colour is written under its own label, after the YOKO
            ' chunks.
            retOutput = FileOutBmpChkSum(tateCode, Result)
            If retOutput = False Then
                GoTo err_handler
            End If

        Next idx
        GetBmpCheckSum = -1

        Exit Function
err_handler:
        GetBmpCheckSum = 0
    End Function

    Private Function FileOutCommand(ByVal l As Long) As Boolean
        Dim fname As String

        On Error GoTo err_handler
        ' OpenMode.Output replaces any earlier _com.dat; only the first l characters of ReadBuffer
        ' are written, followed by a line break.
        fname = FileName & "_com.dat"
        FileOpen(1, fname, OpenMode.Output)
        PrintLine(1, Mid(ReadBuffer, 1, l))
        FileClose(1)
        FileOutCommand = True
        Exit Function
err_handler:
        FileClose(1)
        MsgBox("File oen error")
        FileOutCommand = False
    End Function

    '¡=YokoÀÑ = 1 NoUse
    'c=TateÀÑ = 2 bmp_hd.dat
    Private Function FileOutBmpHeader(ByVal color As Byte, ByVal l As Long) As Boolean
        Dim i, ii, iii As Byte
        Dim lp As Long

        On Error GoTo err_handler
        ' Turns the reply text into bytes two hex characters at a time and writes them to file
        ' number 1, which the caller has opened; for example "1F" gives 1·16+15 = 31. The exit
        ' test comes after the write, so a reply of 2n characters writes n bytes and each call
        ' writes at least one byte.
        lp = 1
        Do
            ' vdNo.1 bitMapt@0Ô
            ii = Val("&h" & Mid(ReadBuffer, lp, 1))
            iii = Val("&h" & Mid(ReadBuffer, lp + 1, 1))
            i = ii * 16 + iii
            FilePut(1, i)
            lp = lp + 2
            If lp > l Then
                Exit Do
            End If
        Loop

        FileOutBmpHeader = True
        Exit Function
' No FileClose here, because GetBmpHeder owns file number 1 and closes it on its own error path.
err_handler:
        MsgBox("File oen error")
        FileOutBmpHeader = False
    End Function

    Private Function FileOutBmpChkSum(ByVal color As Byte, ByVal l As Long) As Boolean
        Dim i As Long
        Dim cnt As Long
        Dim fname As String
        Dim StartLB$ = ""
        Dim max_i As Long

        On Error GoTo err_handler
        ' Appends to _bmp_cs.dat, so repeated runs accumulate there. The section label is written
        ' for codes 1 to 6, and the reply follows as lines of 8 characters.
        fname = FileName & "_bmp_cs.dat"
        FileOpen(1, fname, OpenMode.Append)
        If (color = BMP_CHKSUM_Y_YOKO) Then
            StartLB$ = "[Y_BMP_YOKO_CheckSum]"
        ElseIf (color = BMP_CHKSUM_Y_TATE) Then
            StartLB$ = "[Y_BMP_TATE_CheckSum]"
        ElseIf (color = BMP_CHKSUM_M_YOKO) Then
            StartLB$ = "[M_BMP_YOKO_CheckSum]"
        ElseIf (color = BMP_CHKSUM_M_TATE) Then
            StartLB$ = "[M_BMP_TATE_CheckSum]"
        ElseIf (color = BMP_CHKSUM_C_YOKO) Then
            StartLB$ = "[C_BMP_YOKO_CheckSum]"
        ElseIf (color = BMP_CHKSUM_C_TATE) Then
            StartLB$ = "[C_BMP_TATE_CheckSum]"
        End If
        If (StartLB$ <> "") Then
            PrintLine(1, StartLB$)
        End If

        i = 1
        ' l/8 is a floating division rounded on assignment: a 2048-character reply gives 256
        ' lines, and a zero-length reply gives -1, so nothing is written.
        max_i = (l / 8) - 1
        For cnt = 0 To max_i
            Print(1, Mid(ReadBuffer, i, 8))
            PrintLine(1, "")
            i = i + 8
        Next
        FileClose(1)
        FileOutBmpChkSum = True
        Exit Function
err_handler:
        FileClose(1)
        MsgBox("File open error")
        FileOutBmpChkSum = False
    End Function

    ' ÄÊÅèøúu
    Private Sub cmdStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStop.Click
        ' The read loop in cmdStart_Click sees stop_flg at its next block boundary; the timer
        ' stays on so the status label keeps blinking until that loop ends and turns it off.
        Timer1.Enabled = True
        stop_flg = True
    End Sub

    ' I¹ø
    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' t@C¢¡
        Me.Close()
    End Sub

    ''' <summary>
    ''' End terminates the whole process at once, without running any further form events.
    ''' </summary>
    Private Sub Form_Unload(ByVal Cancel As Integer)
        ' ¹sðI¹³¹é
        End
    End Sub

    ' ÒB^C}[
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' The label is hidden on the fourth tick and shown again on the fifth, when the count
        ' restarts, so it blinks off for one tick in five.
        timer_count = timer_count + 1
        If (timer_count = 4) Then
            Label4.Visible = False
        ElseIf (timer_count >= 5) Then
            Label4.Visible = True
            timer_count = 0
        End If
    End Sub

    ''' <summary>
    ''' Stores the typed record offset in bytes; cmdStart_Click adds it to READ_STA_PTR and divides
    ''' it by 8 again to get the first record number.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text <> "" Then
            ' The offset is typed in records, and ×8 turns it into bytes. MaxLength 8 caps it at
            ' 99999999 × 8 = 799999992, which still fits in UInt32. Text that is not a whole
            ' number of records leaves the offset as it was.
            Dim records As UInt32
            If UInt32.TryParse(TextBox1.Text, records) Then SetBeginAddress = CLng(records) * 8
        Else
            SetBeginAddress = 0
        End If
    End Sub

    ''' <summary>
    ''' Uses the same records-to-bytes conversion for the record count; empty text gives 0, and
    ''' cmdStart_Click then falls back to the buffer size as the limit.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox2.TextChanged
        If TextBox2.Text <> "" Then
            Dim records As UInt32
            If UInt32.TryParse(TextBox2.Text, records) Then SetDataSize = CLng(records) * 8
        Else
            SetDataSize = 0
        End If
    End Sub

    Private Function GetCommandEX_Net(ByVal lPortNum As Integer, ByVal Cmd As String, ByVal dwCmdLen As Integer, ByRef rb() As Byte, ByVal dwRetBuffSize As Integer) As Integer
        Dim arrayCmd As Byte() = System.Text.Encoding.UTF8.GetBytes(Cmd)
        ' The command is UTF-8 encoded and pinned so its address stays fixed during the native
        ' call; the handle is freed right after, so that address is valid only during the call.
        Dim handleCmd As GCHandle = GCHandle.Alloc(arrayCmd, GCHandleType.Pinned)
        Dim pCmd As Integer = handleCmd.AddrOfPinnedObject().ToInt64
        Dim ret As Integer = Cx2Stat.CvGetCommandEX_(lPortNum, pCmd, dwCmdLen, rb.ToString(), dwRetBuffSize)
        handleCmd.Free()
        Return ret
    End Function

    Public Function TextFileOpen(ByRef path As String, ByRef fname As String) As Boolean
        If (path = "" Or fname = "") Then
            MessageBox.Show("出力ファイル名を指定してください", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return False
        End If
        Try
            ' FileName is set before the writer is created, so it holds the new path even when
            ' opening fails. The writer appends to an existing file and encodes text as Shift_JIS.
            FileName = path & "\" & fname
            sw = New StreamWriter(FileName, True, System.Text.Encoding.GetEncoding("shift_jis"))
            Return True
        Catch ex As Exception
            MessageBox.Show("ファイルを開くことが出来ません", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return False
        End Try
    End Function
	
	
	Private Sub cmdBrowse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowse.Click
		
		With New SaveFileDialog

			Try
				' VtH_CAO[dClassFileDialogIjÌR[h

				' Äª}[W
				.InitialDirectory = LogPathName
				' Ã«t@CÌñ
				.FileName = LogFileName_W
				' ÌÞðÍ
				.Filter = "データファイル (*.csv)|*.csv|すべてのファイル (*.*)|*.*"
				' ^CgÌÝè
				.Title = "Log ファイルを選択してください"
				' ÌÞÌCfbNXðÝè
				.FilterIndex = 1

				' _CAOð\¦
				If .ShowDialog() = Windows.Forms.DialogResult.OK Then
					' OKNbN³êÌ
					' ÅÌ}Ü³ê½t@CªèpŬµ}e[gÉÝè
					LogFileName_W = Mid(.FileName, 2 + .FileName.LastIndexOf("\"), .FileName.Length)
					' Mid is 1-based and LastIndexOf is 0-based, hence the +2: for C:\log\a.csv,
					' LastIndexOf gives 6, so the name starts at character 8 ("a.csv") and the
					' folder set next is C:\log.
					txtLogFileName.Text = LogFileName_W
                    LogPathName = .FileName.Substring(0, .FileName.LastIndexOf("\"))
					' These are the same keys that frmSensorMeasHist_Load reads at startup.
					SaveSetting(My.Application.Info.Title, "Setting", "FileName", LogFileName_W)
					SaveSetting(My.Application.Info.Title, "Setting", "PathName", LogPathName)
				End If

			Catch ex As Exception
				MessageBox.Show("[Error Message]" & vbCrLf & ex.Message, _
					"Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
			Finally
				' gíÌêñ
				.Dispose()
			End Try
		End With

	End Sub
	
	Private Sub cmdBrowse2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowse2.Click
		
		With New OpenFileDialog

			Try
				' VtH_CAO[dClassFileDialogIjÌR[h

				' Äª}[W
				.InitialDirectory = LogPathName
				' Ã«t@CÌñ
				.FileName = LogFileName_W2
				' ÌÞðÍ
                .Filter = "データファイル (*.csv)|*.csv|すべてのファイル (*.*)|*.*"
				' ^CgÌÝè
				.Title = "Log ファイルを選択してください"
				' ÌÞÌCfbNXðÝè
				.FilterIndex = 1

				' _CAOð\¦
				If .ShowDialog() = Windows.Forms.DialogResult.OK Then
					' OKNbN³êÌ
					' ÅÌ}Ü³ê½t@CªèpŬµ}e[gÉÝè
					LogFileName_W2 = Mid(.FileName, 2 + .FileName.LastIndexOf("\"), .FileName.Length)
					txtLogFileName2.Text = LogFileName_W2
                    LogPathName2 = .FileName.Substring(0, .FileName.LastIndexOf("\"))
					' Uses the same setting keys as cmdBrowse_Click, so a file chosen for plotting
					' also becomes the default output log name and folder at the next start.
					SaveSetting(My.Application.Info.Title, "Setting", "FileName", LogFileName_W2)
					SaveSetting(My.Application.Info.Title, "Setting", "PathName", LogPathName2)
				End If

			Catch ex As Exception
				MessageBox.Show("[Error Message]" & vbCrLf & ex.Message, _
					"Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
			Finally
				' gíÌêñ
				.Dispose()
			End Try
		End With

	End Sub
	
	Private Sub cmdStart2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStart2.Click
		Dim limt As Integer
		Dim i As Integer
		Dim dtmp() As String
		
		Label4.Text = "Receiving"
		Label4.Visible = True

		Timer1.Enabled = True

		' Opens the chosen CSV through sr; if opening fails nothing is plotted, and the buttons
		' are reset either way.
		If (TextFileOpen2(LogPathName2, _
			txtLogFileName2.Text)) Then
			Try
				While (sr.Peek <> -1)
					
					' The array grows by one element per CSV line; each line needs five numeric
					' fields. A line without them ends the read, and the lines before it are
					' plotted.
					ReDim Preserve sd(i)
					
					dtmp = Split(sr.ReadLine, ",")
					' WriteToFile writes numbers with Str, which adds a leading space to
					' non-negative values (" 12"); CInt and CSng accept that space. Its lines end
					' in a lone CR, which ReadLine treats as a line end.
					sd(i).time = CInt(dtmp(0))
					sd(i).Red = CInt(dtmp(1))
					sd(i).Green = CSng(dtmp(2))
					sd(i).Bule = CSng(dtmp(3))
					sd(i).RGBJudg = CSng(dtmp(4))
					i += 1
				End While
			Catch ex As Exception
				MessageBox.Show("[Error Message]" & vbCrLf & ex.Message, _
					"Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
			End Try
			
			' sr is closed here whether the read reached the end or stopped at a bad line.
			sr.Close()

			' ÔÐtO = End
			With ChartSensor
				.Series.Clear()
				.Series.Add("Rch")
				.Series.Add("Gch")
				.Series.Add("Bch")
				.Series.Add("JUDG")
				With .ChartAreas.Item(0)
					With .AxisY
						.Minimum = 0
						' The colour channels use a fixed 0–2000 primary axis, while JUDG is drawn
						' against the secondary axis so its scale is independent.
						.Maximum = 2000
						.Interval = 200
					End With
				End With
			
				.Series("Rch").Color = Color.Red
				.Series("Gch").Color = Color.Green
				.Series("Bch").Color = Color.Blue
				.Series("JUDG").YAxisType = AxisType.Secondary
				.Series("JUDG").Color = Color.Black
				' Plotting starts at index 1, so the first line read is not drawn; i is one past
				' the last line read, so indices 1 to i-1 cover the rest.
				For limt = 1 To i - 1
					.Series("Rch").Points.AddXY(sd(limt).time, sd(limt).Red)
					.Series("Gch").Points.AddXY(sd(limt).time, sd(limt).Green)
					.Series("Bch").Points.AddXY(sd(limt).time, sd(limt).Bule)
					.Series("JUDG").Points.AddXY(sd(limt).time, sd(limt).RGBJudg)
				Next limt

				.Series("Rch").ChartType = SeriesChartType.FastLine
				.Series("Gch").ChartType = SeriesChartType.FastLine
				.Series("Bch").ChartType = SeriesChartType.FastLine
				.Series("JUDG").ChartType = SeriesChartType.FastLine

			End With
		End If
		' Finish
		Timer1.Enabled = False
		' Restores the buttons that cmdStart_Click disables while it runs.
		cmdStart.Enabled = True
		cmdBrowse.Enabled = True
		cmdStop.Enabled = False
		
	End Sub
	
	' t@Cê¤
	Public Function TextFileOpen2(ByRef path As String, _
			ByRef fname As String) As Boolean
	
		If (path = "" Or fname = "") Then
			MessageBox.Show("出力ファイル名を指定してください", _
				"Error", MessageBoxButtons.OK, MessageBoxIcon.Error, _
				MessageBoxDefaultButton.Button1)
			Return (False)
		End If
		Try
			' FileName is overwritten with the input path too, so any .dat files written later are
			' named after the last file opened, whether for reading or writing. The reader uses
			' the system default encoding.
			FileName = path & "\" & fname
			sr = New StreamReader(FileName, System.Text.Encoding.Default)
			Return (True)
		Catch ex As Exception
			MessageBox.Show("ファイルを開くことが出来ません", _
				"Error", MessageBoxButtons.OK, MessageBoxIcon.Error, _
				MessageBoxDefaultButton.Button1)
			Return (False)
		End Try

	End Function
	Private Sub cmdStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStart.Click
        Dim HostCmd As String
        Dim Result As Long
        Dim get_size As Integer
        Dim get_line_limit As Integer
		Dim get_cnt As Integer
		Dim recordValues(4) As Integer
        Dim ReadBuffer_ As Byte()
        
        If (txtBuffMax.Text <> "") Then
            ' txtBuffMax is in KB: "4" gives 4·&H400 = 4096 bytes, and 512 KB is used when the box
            ' is empty. Divided by 8, this becomes the record limit when no count was typed.
            get_size = Convert.ToInt32(txtBuffMax.Text) * &H400
        Else
            get_size = &H80000   '512 * 1024 = 512KB
        End If
		
        read_add = Convert.ToInt32(READ_STA_PTR, 16)

        BeginAddress = CUInt(read_add + SetBeginAddress)

        ' Record number of the first record and the requested record count; an offset of 100
        ' records is 800 bytes, and 800\8 = 100.
        FileSaveOffset = SetBeginAddress \ 8
        FileSaveSize = SetDataSize \ 8
        get_line = FileSaveOffset

        ' Any nonzero count takes precedence over the buffer size. Reading stops after the record
        ' numbered get_line_limit has been appended, so offset 100 with count 10 gives line
        ' numbers 100 through 110.
        If (FileSaveSize) Then
            get_line_limit = FileSaveOffset + FileSaveSize
        Else
            get_line_limit = FileSaveOffset + (get_size \ 8)
        End If

        cmdStart.Enabled = False
        cmdStop.Enabled = True
        stop_flg = False

        If (CheckBoxCsvFile.Checked) Then
            ' When CSV logging is on, an existing file of that name ends the run before anything
            ' is read, since TextFileOpen would otherwise append to it.
            If (File.Exists(LogPathName + "\\" + txtLogFileName.Text)) Then
                MsgBox(LogPathName + "\\" + txtLogFileName.Text + "は既に存在します。")
                GoTo end_proc
            End If
        End If

		'Cwb_No.0 xbit0 = High = ¼Ý é§Û°ÞÉªé
        ' btÌÁ
        dataTableClean()

        timer_count = 0

		Label4.Text = "Receiving"
		Label4.Visible = True
        Timer1.Enabled = True
		
        ' A--->åÌ®tqx¢åÉG[ª
        HostCmd = "MNT_RDMEMORYDUMP_INFO "
		
		' CboÌR}h
		HostCmd = ChrW(27) & "P" & HostCmd.PadRight(6 + 16, " ")
		HostCmd &= "00000000"
		Result = Cx2Stat.CvGetCommandEX(CvPort, HostCmd, Len(HostCmd), ReadBuffer, BUFFER_SIZE)
        ' The info reply must hold two 8-character fields; anything shorter, including a negative
        ' count, ends the run.
        If (Result < 16) Then
            MsgBox("読込みエラー")
            Label4.Text = "Error"
            GoTo end_proc
        End If

        ' Void* (Ôú¿ÌÌ«óÝÌÌoÍæð¤) 
		MaxDumpSize = Convert.ToUInt32(Mid(ReadBuffer, 1, 4 * 2))
		UnitDumpSize = Convert.ToUInt32(Mid(ReadBuffer, (1 + (1 * 4 * 2)), 4 * 2))
		' With UnitDumpSize 2048, 2048/8 = 256 and the mask is &HFFFFFFFF − 255 = &HFFFFFF00, so
		' the AND below rounds BeginAddress down to a multiple of 256. The mask clears exactly the
		' low bits only when UnitDumpSize/8 is a power of two.
		MemAlign = CUInt(UINT32_MAX - ((UnitDumpSize / 8) - 1))
			
		BeginAddress = BeginAddress And MemAlign
		
		cmdBrowse.Enabled = False
        Do
			
			' A fresh zero-filled buffer is allocated for each block.
			ReDim ReadBuffer_(BUFFER_SIZE)
			
            If (stop_flg = True) Then
				GoTo end_proc
            End If

            HostCmd = "MNT_RDMEMORYDUMP_N    "
            HostCmd = ChrW(27) & "P" & HostCmd.PadRight(6 + 16, " ")
            ' The argument is "00000016", then the start address as 8 hex digits (Right keeps the
            ' zero padding, so &HC7FE180 becomes "0C7FE180"), then a fixed size field.
            HostCmd &= "00000016" & Strings.Right("00000000" & Hex(BeginAddress), 8) & "00000FA0"
				
			Result = Module2.GetCommandByte(CvPort, HostCmd, Len(HostCmd), ReadBuffer_, BUFFER_SIZE)
			
			If (Result < 0) Then
                MsgBox("読込みエラー")
                Label4.Text = "Error"
                Exit Do
			End If
			
			' The reply count is taken as the number of bytes read and moves the address to just
			' past this block, so the next command continues where this one ended.
			BeginAddress = BeginAddress + Result
			' cblÌ@ÝðãÌÊFûgÉlßÄÛ¶
			
			get_cnt = 0
			Do
				
				' Each record is 8 bytes: bytes 0–5 hold R, G and B as two-byte values with the
				' high byte first, byte 6 is the judge code, and byte 7 is skipped. For example,
				' bytes 01 F4 become "01F4" = 500.
				Dim Color(2) As String
				Dim judge As String = ""
				Dim getpos As Long
				For getpos = 0 To 2
					Color(getpos) = ReadBuffer_((get_cnt) + (getpos * 2)).ToString("X2")
					Color(getpos) &= ReadBuffer_((get_cnt) + ((getpos * 2) + 1)).ToString("X2")
				Next
				get_cnt += 6
				judge = ReadBuffer_(get_cnt).ToString("X2")
				get_cnt += 2
				' End-of-data record; setting stop_flg makes the outer loop exit too.
				If ((Color(0).ToUpper() = READ_END_DAT) And _
					(Color(1).ToUpper() = READ_END_DAT) And _
					(Color(2).ToUpper() = READ_END_DAT) And _
					(judge = "FF")) Then
					stop_flg = True
					Exit Do
				End If

				For getpos = 0 To 2
					recordValues(getpos) = Convert.ToInt32(Color(getpos), 16)
				Next
				recordValues(3) = Convert.ToInt32(judge, 16)

				'ãÊ`FbNÌlðÏX·é
				Application.DoEvents()

				' The DoEvents call above lets a Stop click run during parsing. Each record goes
				' to the chart table and, when logging, to the CSV under the same line number.
				Call dataTableAppend(get_line, recordValues)
				If CheckBoxCsvFile.Checked Then
					Call WriteToFile(get_line, recordValues)
				End If
				get_line = get_line + 1
				If (get_line > get_line_limit) Then
					stop_flg = True
					Exit Do
				End If

			Loop While get_cnt < Result
			' The inner loop parses records until the block's returned byte count is used up; it
			' tests only after each record, so at least one record is parsed per block.
			If stop_flg = True Then
				Exit Do
			End If
			
		Loop
		' A failed block read keeps the "Error" shown above.
		If Result >= 0 Then Label4.Text = "Complete"
        ' bOpened is reset to 0 so the next run opens the CSV again; this also clears a -1 left by
        ' a failed open.
        If (bOpened = 1) Then
            sw.Close()
        End If
        bOpened = 0
        '
        Call setTracBarValue()
        ' Rebinding after the loop shows all appended rows; GraphBindData also sets the scale bar
        ' from get_line.
        Call GraphBindData()

end_proc:
		' The normal path and the early exits both arrive here to stop the blink and re-enable the
		' controls.
		Timer1.Enabled = False
		cmdStart.Enabled = True
		cmdBrowse.Enabled = True
		cmdStop.Enabled = False

	End Sub

    ' int WriteToFile(int lineNum, int[] dataTbl)
    '
    ' Write the data tbl to the file
    '
    ' Arguments:
    '	int	lineNum				: line count
    '	int[]  dataTbl			: data table
    '
    ' Return:
    '	int						: no use
    '
	Private Function WriteToFile(ByRef lineNum As Integer, ByRef dataTbl() As Integer) As Integer
		' file open flag check

        If (bOpened = 0) Then
            ' The first call in a run opens the file. If that fails, bOpened becomes -1 and later
            ' records skip writing without showing the error again, until cmdStart_Click resets
            ' it. The return value is always -1.
            bOpened = 1
            If (TextFileOpen(LogPathName, txtLogFileName.Text) = False) Then
                bOpened = -1
                Return (-1)
            End If
		End If
		
		If (bOpened = 1) Then
            ' Fields are written with Str (leading space for non-negative numbers), and each line
            ' ends with a lone CR; cmdStart2_Click reads this layout back.
            sw.Write(Str(lineNum) & "," & _
            Str(dataTbl(0)) & "," & _
            Str(dataTbl(1)) & "," & _
            Str(dataTbl(2)) & "," & _
            Str(dataTbl(3)) & vbCr)
        End If
		
		Return (-1)
	End Function

    ' void dataTableInit()
    '
    ' It is to add a table reading measured data for chart display
    '   http://www.atmarkit.co.jp/fdotnet/webappvb2005/webappvb2005_03/webappvb2005_03_4.html
    '	It is to bind the data to the graph.
    '   http://www.atmarkit.co.jp/fdotnet/check_winfocus_vb/check_winfocus_vb_07/check_winfocus_vb_07_8.html
	'
	Private Sub dataTableInit()

        ' Add column of time step
        stDt.Columns.Add(" ")
        ' Column 0 must stay first, because GraphBindData uses it as X and makes one series from
        ' each later column.
        stDt.Columns.Add("R")
        stDt.Columns.Add("G")
        stDt.Columns.Add("B")
        stDt.Columns.Add(cnJudgeY)
        stDt.Columns.Add(cnJudgeM)
        stDt.Columns.Add(cnJudgeC)
        stDt.Columns.Add(cnJudgeOp)
        stDt.Columns.Add(cnJudgeB)

        ' Add column of gain chart data
        stDtGain.Columns.Add(" ")
        stDtGain.Columns.Add("Max/Min")

        ' init max value
        stMaxValue(0) = 0
        stMaxValue(1) = 0
        stMaxValue(2) = 0

	End Sub
	
    Private Sub dataTableClean()

        ' data table clean
        stDt.Clear()
        ' Removes rows only and keeps the columns; the rebind that follows shows both charts
        ' empty.
        stDtGain.Clear()
        ' graph clean
        GraphBindData()

    End Sub
    ' void setTracBarValue()
    '
    ' It sets the scale bar from the number of received lines.
    '
    Private Sub setTracBarValue()
        ' Scanning i from 10 down, this finds the largest i whose threshold get_line exceeds and
        ' moves the bar one step above it. Steps above 5 use 1000·2^(i−4), and steps 1–5 use
        ' 120·2^(i−1). With get_line 5000 the match is i=6 (threshold 4000), so the bar becomes 7
        ' and the label 8000. With 200 the match is i=1, giving 2 and 240. With 120 or fewer
        ' lines, nothing changes.
        Dim i As Integer
        For i = 10 To 1 Step -1
            If (i > 5) Then
                If (get_line > 1000 * (2 ^ (i - 1 - 3))) Then
                    TrackBarScale.Value = Math.Min(i + 1, TrackBarScale.Maximum)
                    LabelScale.Text = 1000 * (2 ^ (TrackBarScale.Value - 1 - 3))
                    Exit For
                End If
            Else
                If (get_line > 120 * (2 ^ (i - 1))) Then
                    TrackBarScale.Value = Math.Min(i + 1, TrackBarScale.Maximum)
                    LabelScale.Text = 120 * (2 ^ (TrackBarScale.Value - 1))
                    Exit For
                End If
            End If
        Next
    End Sub

    ' void dataTableAppend(ptable)
    '
    ' It is to add a table reading measured data for chart display
    '
    ' Argument:
    '	dataNum as int
    '	dataTbl as Integer array
    '
    ' Return:
    '	dataNum as int
    '	dataTbl as Integer array
    '
    Private Sub dataTableAppend(ByRef dataNum As Integer, ByRef dataTbl() As Integer)

        ' 1) Setting of instance
        stRow = stDt.NewRow()
        ' 2) Setting item value
        stRow(" ") = dataNum
        stRow("R") = dataTbl(0)
        stRow("G") = dataTbl(1)
        stRow("B") = dataTbl(2)
        ' Clear Judge value(reset judg chart at debug mode)
        stRow(cnJudgeY) = -100
        stRow(cnJudgeM) = -100
        stRow(cnJudgeC) = -100
        stRow(cnJudgeOp) = -100
        stRow(cnJudgeB) = -100
        Select Case dataTbl(3)
            Case 1 ' Yerrow
                stRow(cnJudgeY) = 1900
            Case 2 ' Mazenda
                stRow(cnJudgeM) = 1900
            Case 3 ' Cyan
                stRow(cnJudgeC) = 1900
            Case 4 'op
                stRow(cnJudgeOp) = 1900
            Case 7 ' Black
                stRow(cnJudgeB) = 1900
            Case Else
        End Select

        ' 3) Add data row
        stDt.Rows.Add(stRow)

        ' Gain chart
        ' get max/min vaule of dataTbl
        stRowGain = stDtGain.NewRow()
        ' The largest of R, G and B goes to stMaxValue(0), the smallest to stMaxValue(1).
        If (dataTbl(0) > dataTbl(1)) Then
            If (dataTbl(0) > dataTbl(2)) Then
                stMaxValue(0) = dataTbl(0)
            Else
                stMaxValue(0) = dataTbl(2)
            End If
        Else
            If (dataTbl(1) > dataTbl(2)) Then
                stMaxValue(0) = dataTbl(1)
            Else
                stMaxValue(0) = dataTbl(2)
            End If
        End If
        If (dataTbl(0) < dataTbl(1)) Then
            If (dataTbl(0) < dataTbl(2)) Then
                stMaxValue(1) = dataTbl(0)
            Else
                stMaxValue(1) = dataTbl(2)
            End If
        Else
            If (dataTbl(1) < dataTbl(2)) Then
                stMaxValue(1) = dataTbl(1)
            Else
                stMaxValue(1) = dataTbl(2)
            End If
        End If
        ' get Gain value
        Dim gnumber As Double
        ' The gain is max over min: R 600, G 300, B 150 gives 600/150 = 4.0. A zero minimum gives
        ' 0 instead of a division by zero.
        If (stMaxValue(1) <> 0) Then
            gnumber = (stMaxValue(0) / stMaxValue(1))
        Else
            gnumber = 0
        End If
        stRowGain(" ") = dataNum
        stRowGain("Max/Min") = gnumber
        stDtGain.Rows.Add(stRowGain)

        ' for debug
        If (stMaxValue(2) > 5) Then
            curPos = curPos
        End If
    End Sub
    ' 
    'void GraphBindData()
    '
    ' It is to add a table reading measured data for chart display
    '   http://www.atmarkit.co.jp/fdotnet/webappvb2005/webappvb2005_03/webappvb2005_03_4.html
    '	It is to bind the data to the graph.
    '   http://www.atmarkit.co.jp/fdotnet/check_winfocus_vb/check_winfocus_vb_07/check_winfocus_vb_07_8.html
    '
    ' Return:
    '	no return value
    '
    Private Sub GraphBindData()

        ' number of display points
        Dim i As Integer

        ' setTracBarValue runs first so that LabelScale holds the width that stScale reads next.
        Call setTracBarValue()

        ' Get scale
        stScale = Val(LabelScale.Text)

        ' Set transaction time for initializing counter
        curPos = get_line / 2

        ' bind to data
        With ChartSensor
            .Series.Clear()
            ' Series are rebuilt from the table columns on every call, so each column added in
            ' dataTableInit gets a series here; the colour settings below assume the names set
            ' there.
            .DataSource = stDt

            ' SetupGain of axis Y
            With .ChartAreas(0).AxisY
                ' setup max.min value
                .Maximum = 2000
                .Minimum = 0
                .Interval = 500

                ' It is a grid interval of the main.

                .MajorGrid.Interval = 500

                .LabelStyle.Interval = 500

            End With

            ' SetupGain of axis X
            With .ChartAreas(0).AxisX
                ' It is a grid interval of the second.
                .MinorGrid.Interval = 5

            End With

            ' Setup chart
            For i = 1 To stDt.Columns.Count - 1
                Dim sc As String
                sc = stDt.Columns(i).ColumnName
                ' add series
                .Series.Add(sc)
                ' Setup chart type
                .Series(sc).ChartType = DataVisualization.Charting.SeriesChartType.Line
                ' setup x axis and y axis
                .Series(sc).XValueMember = stDt.Columns(0).ColumnName
                .Series(sc).YValueMembers = sc
            Next

            .Series("R").Color = Color.Red
            .Series("G").Color = Color.Green
            .Series("B").Color = Color.Blue
            .Series(cnJudgeY).Color = Color.Yellow
            .Series(cnJudgeM).Color = Color.Magenta
            .Series(cnJudgeC).Color = Color.Cyan
            .Series(cnJudgeOp).Color = Color.Gray
            .Series(cnJudgeB).Color = Color.Black
            '	data point setting

            .Series(cnJudgeY).MarkerStyle = MarkerStyle.Square
            .Series(cnJudgeM).MarkerStyle = MarkerStyle.Square
            .Series(cnJudgeC).MarkerStyle = MarkerStyle.Square
            .Series(cnJudgeOp).MarkerStyle = MarkerStyle.Square
            .Series(cnJudgeB).MarkerStyle = MarkerStyle.Square

            ' Marker size
            .Series(cnJudgeY).MarkerSize = 10
            .Series(cnJudgeM).MarkerSize = 10
            .Series(cnJudgeC).MarkerSize = 10
            .Series(cnJudgeOp).MarkerSize = 10
            .Series(cnJudgeB).MarkerSize = 10

            ' type
            .Series(cnJudgeY).ChartType = SeriesChartType.Point
            .Series(cnJudgeM).ChartType = SeriesChartType.Point
            .Series(cnJudgeC).ChartType = SeriesChartType.Point
            .Series(cnJudgeOp).ChartType = SeriesChartType.Point
            .Series(cnJudgeB).ChartType = SeriesChartType.Point

            ' Browsing position setting
            With .ChartAreas(0).AxisX.ScaleView
                .SmallScrollSize = stScale / 20
                ' The view starts at X 1 and is stScale records wide, and one small scroll moves a
                ' twentieth of that, so a width of 8000 scrolls by 400.
                .Position = 1
                .Size = stScale
            End With

            ' Setting of scroll bar
            With .ChartAreas(0).AxisX.ScrollBar
                ' width
                .Size = SystemInformation.VerticalScrollBarWidth
                ' Buttons
                .ButtonStyle = ScrollBarButtonStyles.All
                ' Display after the axis value
                .IsPositionedInside = True
                ' Background color
                .BackColor = White
                ' A button color
                .ButtonColor = FromArgb(70, Silver)
                ' border color
                .LineColor = Black
            End With
        End With
        ' Bind to gain data
        With ChartGain
            .Series.Clear()
            ' Gain ratios above 20 fall outside the visible Y range. This chart's scrollbar is
            ' disabled, and its view is moved from TrackBarScale_Scroll and
            ' ChartSensor_AxisViewChanged.
            .DataSource = stDtGain
            ' SetupGain of axis Y
            With .ChartAreas(0).AxisY
                '' setup max.min value
                .Maximum = 20
                .Minimum = 0
                .Interval = 5
                ' It is a grid interval of the main.
                .MajorGrid.Interval = 5
                .LabelStyle.Interval = 5
                .LabelStyle.Format = "#0.00"
            End With
            ' Setup chart
            For i = 1 To stDtGain.Columns.Count - 1
                Dim sc As String
                sc = stDtGain.Columns(i).ColumnName
                ' add series
                .Series.Add(sc)
                ' Setup chart type
                .Series(sc).ChartType = DataVisualization.Charting.SeriesChartType.Line
                ' setup x axis and y axis
                .Series(sc).XValueMember = stDtGain.Columns(0).ColumnName
                .Series(sc).YValueMembers = sc
            Next

            .Series("Max/Min").Color = Color.Red

            ' Browsing position setting
            With .ChartAreas(0).AxisX.ScaleView
                .SmallScrollSize = stScale / 20
                .Position = 1
                .Size = stScale
            End With

            ' Setting of scroll bar
            With .ChartAreas(0).AxisX.ScrollBar
                ' Be enabled?
                .Enabled = False
                ' width
                .Size = SystemInformation.VerticalScrollBarWidth
                ' Button of not having
                .ButtonStyle = DataVisualization.Charting.ScrollBarButtonStyles.None
            End With

        End With

    End Sub

    ' void GraphChangeScale()
    '
    ' This function sets a scale factor of graph with correspond to stScale variable.
    '
    ' Arguments:
    '	No argument.
    '
    Public Sub GraphChangeScale()

        ' Applies stScale to both charts without moving their position; callers recentre
        ' afterwards where needed.
        LabelScale.Text = stScale.ToString

        '' Getting of X axis of sensor chart
        With ChartSensor.ChartAreas(0).AxisX.ScaleView
            ' setup of scale factor
            .Size = stScale
            .SmallScrollSize = stScale / 20
        End With
        '' Getting of X axis of gain chart
        With ChartGain.ChartAreas(0).AxisX.ScaleView
            ' setup of scale factor
            .Size = stScale
            .SmallScrollSize = stScale / 20
        End With

    End Sub
	
	Private Sub TrackBarScale_Scroll(sender As Object, e As EventArgs) Handles TrackBarScale.Scroll
        ' Uses the same step formula as the label in setTracBarValue: value 7 gives 1000·2^3 =
        ' 8000, and value 2 gives 120·2 = 240.
        If (TrackBarScale.Value > 5) Then
            stScale = 1000 * (2 ^ (TrackBarScale.Value - 1 - 3))
        Else
            stScale = 120 * (2 ^ (TrackBarScale.Value - 1))
        End If

        ' Sets the scale.
        Call GraphChangeScale()

        ' Recentres on curPos only when the left edge would land beyond X 1; curPos 3000 with
        ' width 4000 gives a left edge of 1000. Otherwise the position stays where it was.
        If (curPos - (stScale / 2) > 1) Then
            ChartSensor.ChartAreas(0).AxisX.ScaleView.Position = curPos - (stScale / 2)
            ChartGain.ChartAreas(0).AxisX.ScaleView.Position = ChartSensor.ChartAreas(0).AxisX.ScaleView.Position
        End If

    End Sub
	
	Private Sub CheckBoxCsvFile_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxCsvFile.CheckedChanged
        ' The log name controls are usable only while CSV output is chosen.
        If (CheckBoxCsvFile.Checked) Then
            txtLogFileName.Enabled = True
            cmdBrowse.Enabled = True
        Else
            txtLogFileName.Enabled = False
            cmdBrowse.Enabled = False

        End If
    End Sub

    Private Sub ChartSensor_AxisViewChanged(sender As Object, e As DataVisualization.Charting.ViewEventArgs)
        ' A zoom that changes the width away from stScale resets the gain chart to show records 1
        ' through get_line.
        If (e.ChartArea.AxisX.ScaleView.Size <> stScale) Then
            ' update scale bar
            Call setTracBarValue()
            ' update gain chart view
            ChartGain.ChartAreas(0).AxisX.ScaleView.Position = 1
            ChartGain.ChartAreas(0).AxisX.ScaleView.Size = get_line
        End If
        If (e.ChartArea.AxisX.ScaleView.Position > 0) And _
            (e.ChartArea.AxisX.ScaleView.Position <> curPos) Then
            ' After a scroll, curPos becomes the centre of the new view (position 2000 with width
            ' 4000 gives 4000), and the gain chart follows the same left edge.
            curPos = e.ChartArea.AxisX.ScaleView.Position + (stScale / 2)
            ChartGain.ChartAreas(0).AxisX.ScaleView.Position = e.ChartArea.AxisX.ScaleView.Position
        End If
    End Sub

    Private Sub ChartSensor_MouseWheel(sender As Object, e As MouseEventArgs)
        MsgBox("Wellcome")

    End Sub
	
End Class
