''' <summary>
''' Reads a printer's stored error log over the printer link and shows it on labels, and can export
''' the whole log to a CSV file. Each action first calls Log_QueryInfo, which asks for record index
''' 0 to get the header (model, versions, checksums, offsets, record count) into the shared
''' stLogInfoData. Log_QueryRec then uses that count to fetch and show a single record, either
''' numbered from 1 or the current state via REQ_CURRENT_LOG. sCurRecPos tracks the shown record so
''' that changes to the RecSelecter are not handled twice. Buttons are disabled while a query runs
''' and enabled again on every exit path.
''' </summary>
Public Class frmPrinterLogC
    Enum QueryState As Byte
        NotQuery = 0
        GetInfomation = 1
        GetRecord = 2
        Finished = 3
    End Enum

    ''' <summary>
    ''' Index passed to the query for the printer's current state rather than a stored record; it is
    ''' below any stored number, so Log_QueryRec's range check always lets it through.
    ''' </summary>
    Const REQ_CURRENT_LOG As Integer = -1
    ''' <summary>
    ''' Upper limit applied to the record count the printer reports; for example, a reported 300 is
    ''' cut to 256.
    ''' </summary>
    Const RECORD_MAX As Integer = 256
    ''' <summary>
    ''' Arrays declared with this bound have 513 elements (0 to 512), one more than the length
    ''' passed to the query.
    ''' </summary>
    Const BUFFER_SIZE As Integer = 512
    Const LOG_MSG_HEAD_SIZE As Integer = 32

    ''' <summary>
    ''' Header of the last query, read by the range check in Log_QueryRec, by SetEnableButtons and
    ''' by the save loop.
    ''' </summary>
    Public stLogInfoData As CX2Protocol.LogInfoStruct
    ''' <summary>
    ''' Record number on screen, or REQ_CURRENT_LOG; the selector handler compares against it to
    ''' ignore changes it caused itself.
    ''' </summary>
    Public sCurRecPos As Integer = 0
    Public sbErrLogMode As Boolean = True
    Dim csvMonLogFile As New CSVFileIO

    Private Sub frmPrinterLogC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Empty strings blank every label until the first query fills them.
        ClearLogInfo("")
        ClearLogRecord("")
        stLogInfoData.numOfRec = 0
        sCurRecPos = 0
    End Sub
    ' Enable/Disable input button 
    Private Sub SetEnableButtons(ByVal bEnable As Boolean)
        Button_GetLatestLog.Enabled = bEnable
        Button_GetCurrentLog.Enabled = bEnable
        Button_SaveLogFile.Enabled = bEnable
        ' The selector is useful only with at least two records, so it stays disabled with 0 or 1
        ' even when the buttons are enabled.
        If stLogInfoData.numOfRec > 1 And bEnable = True Then
            RecSelecter.Enabled = bEnable
        Else
            RecSelecter.Enabled = False
        End If
    End Sub
    Private Sub Button_GetLatestLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GetLatestLog.Click
        SetEnableButtons(False)
        ' Set before the query so that when Log_QueryRec moves the selector to 1, the ValueChanged
        ' handler sees the same value and exits without a second query.
        sCurRecPos = 1
        SwDisplayMode(True)
        Call Log_QueryInfo(stLogInfoData)
        Call Log_QueryRec(sCurRecPos)
        SetEnableButtons(True)
    End Sub

    Private Sub Button_GetCurrentLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GetCurrentLog.Click
        SetEnableButtons(False)
        ' The current-state view has no record number, so the selector and record labels are
        ' hidden.
        SwDisplayMode(False)
        If PRINTER_ERR_LOG_RequetRecord() = False Then
            MsgBox("Error in send color adjustment command.")
            SetEnableButtons(True)
            Exit Sub
        End If

        Call Log_QueryInfo(stLogInfoData)
        If PRINTER_ERR_LOG_RequetRecord() = False Then
            MsgBox(" Error in send log request.")
            SetEnableButtons(True)
            Exit Sub
        End If

        ' With -1, Log_QueryRec shows the record but leaves the selector where it was.
        sCurRecPos = REQ_CURRENT_LOG
        Call Log_QueryRec(sCurRecPos)
        SetEnableButtons(True)
    End Sub

    Private Sub Button_SaveLogFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SaveLogFile.Click
        Dim csv As New CSVFileIO
        Dim dispMsg As String
        Dim dlgProgress As New frmProgress
        Dim stLogRecord As CX2Protocol.LogRecordStruct

        SetEnableButtons(False)
        SwDisplayMode(True)
        ' Fetches a fresh header so the loop bound and the header row in the file match the
        ' printer.
        Log_QueryInfo(stLogInfoData)

        Dim recBuf(BUFFER_SIZE) As Byte
        If csv.OpenWithDialog = False Then
            ' A cancelled file dialog skips the export and only enables the buttons again.
            GoTo EnableButtons
        End If

        ' The main form is disabled while the progress dialog is open, and each exit below enables
        ' it again.
        frmMain.Enabled = False
        dlgProgress.Show()

        csv.WriteLogInfo(stLogInfoData)

        Dim recCount As Integer
        ' recCount starts at 0 by default, so with no records the loop is skipped and the summary
        ' says "Finish! Wrote 0 record(s)".
        If stLogInfoData.numOfRec > 0 Then
            recCount = 0
            ' Records are read from the highest number down to 1, so the file lists them in that
            ' order.
            For i = stLogInfoData.numOfRec To 1 Step -1
                If PRINTER_ERR_LOG_QueryStdLog(i, recBuf, BUFFER_SIZE) = False Then
                    frmMain.Activate()
                    dlgProgress.Close()
                    frmMain.Enabled = True
                    MsgBox("Error in send log query command.")
                    csv.Close()
                    ' The jump skips the summary message, but the label below still enables the
                    ' buttons again.
                    GoTo ReleaseBuffer
                End If
                If stLogRecord.Parse(recBuf) = False Then
                    frmMain.Activate()
                    dlgProgress.Close()
                    frmMain.Enabled = True
                    MsgBox("Error in parse message.")
                    csv.Close()
                    GoTo ReleaseBuffer
                End If

                If i = 1 Then
                    ' Changing the selector value runs RecSelecter_ValueChanged, which loads and
                    ' shows record 1 if another record was on screen.
                    RecSelecter.Value = i '--- Set SelecterValue min record no.
                End If

                recCount = recCount + 1
                dlgProgress.ProgressMsg = recCount.ToString & "/" & stLogInfoData.numOfRec.ToString & " records"
                ' Percent done; for example, the 3rd of 12 records gives 3 / 12 * 100 = 25.
                dlgProgress.ProgressValue = CInt(recCount / stLogInfoData.numOfRec * 100)
                dlgProgress.Update()
                ' Lets the progress dialog handle input such as its abort request while the loop
                ' runs on the UI thread.
                Application.DoEvents()
                csv.WriteLogRecordShrink(stLogRecord)

                ' The abort check comes after the write, so the record being processed is still
                ' saved before the loop stops.
                If dlgProgress.IsAborting Then
                    Exit For
                End If
            Next i
        End If
        frmMain.Activate()
        dlgProgress.Close()
        frmMain.Enabled = True

        csv.Close()
        ' A short count means the loop was aborted.
        If recCount = stLogInfoData.numOfRec Then
            dispMsg = "Finish!"
        Else
            dispMsg = "Abort... "
        End If
        dispMsg = dispMsg & "   Wrote " & recCount.ToString & " record(s)"
        MsgBoxAuto(dispMsg, 1, vbOKOnly)

ReleaseBuffer:
        recBuf = Nothing
EnableButtons:
        Call SetEnableButtons(True)
    End Sub

    Private Sub RecSelecter_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecSelecter.ValueChanged
        ' Values set by this form's own queries already match sCurRecPos and end here.
        If sCurRecPos = RecSelecter.Value Then Exit Sub
        ' The handler is detached so that the clamping below and the selector update in
        ' Log_QueryRec cannot run it again.
        RemoveHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged
        SetEnableButtons(False)

        If stLogInfoData.numOfRec = 0 Then
            RecSelecter.Value = 0
        Else
            ' Keeps the choice in range; for example, with 5 records a value of 0 becomes 1 and a
            ' value of 9 becomes 5.
            If RecSelecter.Value < 1 Then
                RecSelecter.Value = 1
            ElseIf RecSelecter.Value > stLogInfoData.numOfRec Then
                RecSelecter.Value = stLogInfoData.numOfRec
            End If

            Dim oldRecPos As Integer
            oldRecPos = sCurRecPos
            sCurRecPos = Convert.ToInt32(RecSelecter.Value)
            If Not Log_QueryRec(sCurRecPos) Then
                '--- Error in query record. back to last record.
                sCurRecPos = oldRecPos
                Log_QueryRec(sCurRecPos)
            End If
        End If
        AddHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged
        SetEnableButtons(True)
    End Sub
    ''' <summary>
    ''' Fills the caller's header structure from index 0 and shows it; on failure all header labels
    ''' show "---" and the result is False.
    ''' </summary>
    Private Function Log_QueryInfo(ByRef logInfo As CX2Protocol.LogInfoStruct) As Boolean

        Dim recBuf(BUFFER_SIZE) As Byte
        If PRINTER_ERR_LOG_QueryStdLog(0, recBuf, BUFFER_SIZE) = False Then
            MsgBox("Error in send log query command.")
            GoTo ReturnFalse
        End If

        If logInfo.Parse(recBuf) = False Then
            MsgBox("Error in parse message.")
            GoTo ReturnFalse
        End If
        ' Caps the count before it is displayed or used as a loop or range bound.
        If logInfo.numOfRec > RECORD_MAX Then
            logInfo.numOfRec = RECORD_MAX
        End If
        Call DispLogInfo(logInfo)
        recBuf = Nothing
        Return True

ReturnFalse:
        recBuf = Nothing
        ClearLogInfo("---")
        Return False
    End Function
    ''' <summary>
    ''' Returns False when the number is above the known count, the query fails or parsing fails,
    ''' and clears the record labels to "---" in each of these cases.
    ''' </summary>
    Private Function Log_QueryRec(ByVal recNum As Integer) As Boolean
        Dim stLogRecord As CX2Protocol.LogRecordStruct
        Dim recBuf(BUFFER_SIZE) As Byte
        Dim dispMsg As String
        ' With no records (count 0), asking for record 1 fails this test and leads to the "No log
        ' data." branch.
        If stLogInfoData.numOfRec >= recNum Then
            If PRINTER_ERR_LOG_QueryStdLog(recNum, recBuf, BUFFER_SIZE) = False Then
                MsgBox("Error in send log query command.")
                GoTo ReturnFalse
            End If
            If stLogRecord.Parse(recBuf) = False Then
                MsgBox("Error in parse message.")
                GoTo ReturnFalse
            End If
            Call DispLogRecord(stLogRecord)

            If recNum <> REQ_CURRENT_LOG Then
                RecSelecter.Value = recNum
            End If
        Else
            dispMsg = "No log data."
            MsgBoxAuto(dispMsg, 1, vbOKOnly)
            ' This branch runs with the selector handler still attached when it is called from the
            ' buttons.
            RecSelecter.Value = 0
            GoTo ReturnFalse
        End If

        recBuf = Nothing
        Return True

ReturnFalse:
        recBuf = Nothing
        dispMsg = "---"
        ClearLogRecord(dispMsg)
        Return False
    End Function

    ''' <summary>
    ''' The structure is passed ByRef but only read here.
    ''' </summary>
    Private Sub DispLogInfo(ByRef data As CX2Protocol.LogInfoStruct)

        Label_Model.Text = data.model
        Label_SerialNo.Text = data.serialNo
        Label_Version.Text = data.version

        Label_CWDVer300.Text = data.cwdVersion300
        Label_CWDVer600.Text = data.cwdVersion600
        Label_CWDVerSlow.Text = data.cwdVersionSlow
        ' Checksums are shown as four hex digits split into byte pairs by ConvertHexString.
        Label_CWDChkSum300.Text = ConvertHexString(data.cwdCheckSum300.ToString("X4"))
        Label_CWDChkSum600.Text = ConvertHexString(data.cwdCheckSum600.ToString("X4"))
        Label_CWDChkSumSlow.Text = ConvertHexString(data.cwdCheckSumSlow.ToString("X4"))

        Label_HeadReg.Text = data.headReg.ToString
        Label_HeatRank.Text = data.heatRank.ToString
        Dim dTemp As Double
        ' Offsets are stored in tenths of a millimetre; for example, 15 is shown as "1.5 mm".
        dTemp = data.printPosOffset / 10
        Label_PrintPosOffset.Text = dTemp.ToString("0.0") + " mm"
        dTemp = data.cutPosOffset / 10
        Label_CutPosOffset.Text = dTemp.ToString("0.0") + " mm"
        Label_NumOfTotalRec.Text = data.numOfRec.ToString

    End Sub

    Private Sub ClearLogInfo(ByRef dispStr As String)

        Label_Model.Text = dispStr
        Label_SerialNo.Text = dispStr
        Label_Version.Text = dispStr

        Label_CWDVer300.Text = dispStr
        Label_CWDVer600.Text = dispStr
        Label_CWDVerSlow.Text = dispStr
        Label_CWDChkSum300.Text = dispStr
        Label_CWDChkSum600.Text = dispStr
        Label_CWDChkSumSlow.Text = dispStr

        Label_HeadReg.Text = dispStr
        Label_HeatRank.Text = dispStr
        Label_PrintPosOffset.Text = dispStr
        Label_CutPosOffset.Text = dispStr
        Label_NumOfTotalRec.Text = dispStr

    End Sub

    Private Sub DispLogRecord(ByRef record As CX2Protocol.LogRecordStruct)

        ' A negative record number, as in the current-state reply, is shown as a blank.
        If record.recNo >= 0 Then
            Label_RecNo.Text = record.recNo.ToString
        Else
            Label_RecNo.Text = ""
        End If

        Label_ErrorStsStr.Text = CX2Protocol.Convert_FwStatusToStr(record.errCode)
        Label_PrinterStsStr.Text = CX2Protocol.Convert_FwStatusToStr(record.printerSts)

        ' Sixteen hex digits give eight space-separated byte pairs.
        Label_TagSerialNo.Text = ConvertHexString(record.tagSerialNo.ToString("X16"))
        Label_MediaCode.Text = record.mediaCode.ToString
        Label_MediaCodeStr.Text = CX2Protocol.Convert_MediaCodeToString(record.mediaCode)
        Label_MediaType.Text = record.mediaType.ToString
        Label_RibonLotNo.Text = record.ribonLotNo
        Label_PageCapacity.Text = record.mediaCapacity.ToString
        Label_PageCount.Text = record.pageCount.ToString

        '-- Temp
        Label_HeadTemp.Text = CX2ConvertAD.ConvTemperature(record.headTemp).ToString("F2") & " C"
        Label_MediaTemp.Text = CX2ConvertAD.ConvTemperature(record.mediaTemp).ToString("F2") & " C"
        ' The humidity conversion also takes the media temperature reading as an input.
        Label_HumidityTemp.Text = CX2ConvertAD.ConvHumidity(record.humidityTemp, record.mediaTemp).ToString & " %"

        '-- Sensor
        Label_HeadVoltage.Text = CX2ConvertAD.ConvHeadVoltage(record.headVolt).ToString("F2") & " V"
        Label_PaperSensEnd.Text = CX2ConvertAD.ConvVoltage50(record.endSens).ToString("F2") & " V"
        Label_PaperSensSize.Text = CX2ConvertAD.ConvVoltage50(record.sizeSens).ToString("F2") & " V"
        Label_PaperSensOut.Text = CX2ConvertAD.ConvVoltage50(record.outSens).ToString("F2") & " V"
        Label_PaperSensMark.Text = CX2ConvertAD.ConvVoltage33(record.markSens).ToString("F2") & " V"

        ' The raw value is divided by 10 and rounded to a whole number; for example, 1234 becomes
        ' 123.4 and is shown as "123".
        Label_RGBSensR.Text = (record.ribonSensRed / 10).ToString("F0")
        Label_RGBSensG.Text = (record.ribonSensGreen / 10).ToString("F0")
        Label_RGBSensB.Text = (record.ribonSensBlue / 10).ToString("F0")

        Label_RibonSensC.Text = CX2ConvertAD.ConvVoltage50(record.ribonSensCenter).ToString("F2") & " V"
        Label_RibonSensR.Text = CX2ConvertAD.ConvVoltage50(record.ribonSensRight).ToString("F2") & " V"

        Label_LifeCount.Text = record.lifeCount.ToString
    End Sub

    Private Sub ClearLogRecord(ByRef dispStr As String)

        Label_RecNo.Text = dispStr
        Label_ErrorStsStr.Text = dispStr
        Label_PrinterStsStr.Text = dispStr

        Label_TagSerialNo.Text = dispStr
        Label_MediaCode.Text = dispStr
        Label_MediaCodeStr.Text = dispStr
        Label_MediaType.Text = dispStr
        Label_RibonLotNo.Text = dispStr
        Label_PageCapacity.Text = dispStr
        Label_PageCount.Text = dispStr

        '-- Temp
        Label_HeadTemp.Text = dispStr
        Label_MediaTemp.Text = dispStr
        Label_HumidityTemp.Text = dispStr

        '-- Sensor
        Label_HeadVoltage.Text = dispStr
        Label_PaperSensEnd.Text = dispStr
        Label_PaperSensSize.Text = dispStr
        Label_PaperSensOut.Text = dispStr
        Label_PaperSensMark.Text = dispStr
        Label_RGBSensR.Text = dispStr
        Label_RGBSensG.Text = dispStr
        Label_RGBSensB.Text = dispStr
        Label_RibonSensC.Text = dispStr
        Label_RibonSensR.Text = dispStr

        Label_LifeCount.Text = dispStr
    End Sub

    ''' <summary>
    ''' Puts a space after every two characters, for example "1A2B" becomes "1A 2B " with a trailing
    ''' space; an odd-length input ends with a single character.
    ''' </summary>
    Private Function ConvertHexString(ByRef srcStr As String) As String

        Dim retStr As String
        retStr = ""
        For i = 1 To srcStr.Length Step 2
            retStr = retStr & Mid$(srcStr, i, 2) & " "
        Next

        Return retStr
    End Function

    Private Sub frmPrinterLogC_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main form's menu entry for this window when the window closes.
        frmMain.mnuDevToolDevloperLog.Enabled = True
    End Sub

    ''' <summary>
    ''' True shows the record selector, the record number and the total count for browsing stored
    ''' records; False hides them for the current-state view.
    ''' </summary>
    Private Sub SwDisplayMode(ByVal bErrLogMode As Boolean)

        RecSelecter.Visible = bErrLogMode
        Label_RecSelectorUnit.Visible = bErrLogMode
        Label_RecSelectorPer.Visible = bErrLogMode
        Label_NumOfTotalRec.Visible = bErrLogMode
        Label_Record.Visible = bErrLogMode
        Label_RecNo.Visible = bErrLogMode
        GroupBox_RecSelecter.Visible = bErrLogMode
    End Sub
End Class
