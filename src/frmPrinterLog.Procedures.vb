' Shows a printer's error log in two modes: an error-log view that reads stored records one at a
' time or all of them into a CSV file, and a monitor view that polls the current record on a timer
' and appends each one to a CSV file. Every read sends a PRINTER_ERR_LOG_* query into a byte
' buffer, parses it into a CX2Protocol structure and copies the fields into labels.
' stLogInfoData.numOfRec bounds every stored-record request, so the info block is queried before
' records. sCurRecPos tracks the shown record, and the sMonPrm* settings, sMonStopWatch,
' sMonMeasCount and csvMonLogFile carry one monitoring run from MonitorLog_Start through
' Timer_GetLog_Tick to MonitorLog_End.
Partial Public Class frmPrinterLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Byte-backed enum: NotQuery is 0 and the following members take 1, 2 and 3 by implicit
    ''' increment.
    ''' </summary>
    Public Enum QueryState As Byte
        NotQuery = 0
        GetInfomation
        GetRecord
        Finished
    End Enum


    ''' <summary>
    ''' Blanks both label groups, resets the record count and position, loads default monitor
    ''' settings, then sets the display mode and shows those settings before the stopwatch is
    ''' created.
    ''' </summary>
    Private Sub frmPrinterLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ClearLogInfo("")
        ClearLogRecord("")

        ' LogInfoの初期化
        stLogInfoData.numOfRec = 0
        ' Starting at 0 while numOfRec is 0 keeps RecSelecter disabled in SetEnableButtons until a
        ' log info query supplies a count.
        sCurRecPos = 0   ' カレントのレコード位置の初期化

        ' モニターパラメータの初期化
        sMonPrmInterval = 250
        sMonPrmRepeatType = DlgMonitorConfig.MonRepeatType.Forever
        sMonPrmRepeatTime = 100
        ' A relative path; MonitorPram_Disp and MonitorLog_Start resolve it with GetFullPath
        ' against the process's current directory.
        sMonPrmFilepath = "."
        ' "$DATE" is kept literally here and handed to csvMonLogFile as part of the file name.
        sMonPrmFilename = "CX2MonitorLog_$DATE.csv"

        ' 画面項目の初期化（エラーレコードとモニターで必要な項目が異なるので）
        SwDisplayMode(sbErrLogMode)
        MonitorPram_Disp()

        ' Must exist before MonitorLog_Start, which calls Reset and Start on it without creating
        ' one.
        sMonStopWatch = New Stopwatch()

    End Sub

    ''' <summary>
    ''' The three buttons follow bEnable directly, but the record selector is enabled only when more
    ''' than one record exists, because with 0 or 1 record there is nothing to step through.
    ''' Example: numOfRec = 1 with bEnable True leaves RecSelecter disabled.
    ''' </summary>
    Private Sub SetEnableButtons(ByVal bEnable As Boolean)
        Button_GetLatestLog.Enabled = bEnable
        Button_GetCurrentLog.Enabled = bEnable
        Button_SaveLogFile.Enabled = bEnable
        If (stLogInfoData.numOfRec > 1) And bEnable Then
            RecSelecter.Enabled = bEnable
        Else
            RecSelecter.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the info block first so numOfRec is current, then shows record 1, the guard in
    ''' Log_QueryRec turning an empty log into a "No log data" message.
    ''' </summary>
    Private Sub Button_GetLatestLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GetLatestLog.Click
        ' エラーログを取得して表示するボタンのクリック処理

        ' ボタンの無効化
        SetEnableButtons(False)

        ' 画面表示の変更
        SwDisplayMode(True)

        ' LogInfoの取得と表示
        Log_QueryInfo(stLogInfoData)

        ' LogRecordの全項目を取得して表示
        sCurRecPos = 1
        ' sCurRecPos is set before the call, so when Log_QueryRec sets RecSelecter.Value to 1 the
        ' ValueChanged handler sees an equal value and returns without querying again.
        Log_QueryRec(sCurRecPos)

        ' ボタンの表示
        SetEnableButtons(True)

    End Sub

    ''' <summary>
    ''' Asks the firmware to capture a record first and only then reads it back with
    ''' REQ_CURRENT_LOG; if the request fails nothing is read.
    ''' </summary>
    Private Sub Button_GetCurrentLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GetCurrentLog.Click
        ' 現在のエラー情報を取得して表示するボタンのクリック処理

        ' ボタンの無効化
        SetEnableButtons(False)

        ' 画面表示の変更
        SwDisplayMode(False)

        ' LogInfoの取得と表示
        Log_QueryInfo(stLogInfoData)

        ' 現在日時を表示
        DisplayNowTime()

        ' FWのLog取得要求
        If PRINTER_ERR_LOG_RequetRecord() Then
            ' LogRecordの全項目を取得して表示
            sCurRecPos = REQ_CURRENT_LOG        ' -1を指定すればFWに実体を持つカレントログを取得
            ' RecSelecter is left unchanged for the current log, and because sCurRecPos now holds
            ' REQ_CURRENT_LOG, any later selector change differs from it and triggers a new query.
            Log_QueryRec(sCurRecPos)
        Else
            MsgBox(" Error occurred in sending the log request.")
        End If

        ' ボタンの表示
        SetEnableButtons(True)

    End Sub

    ''' <summary>
    ''' Refreshes the info block, asks for a file, writes the info header, then reads and writes
    ''' records from the highest number down to 1 while driving a progress form. The abort flag is
    ''' checked after each write, so the record in progress is always included in the file.
    ''' </summary>
    Private Sub Button_SaveLogFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SaveLogFile.Click

        Dim cFileIo As CSVFileIO = New CSVFileIO()
        Dim logData As CX2Protocol.LogRecordStruct
        ' Sized later by ReDim with upper bound BUFFER_SIZE, which in VB gives BUFFER_SIZE + 1
        ' elements.
        Dim sReceivedData() As Byte
        Dim displayMsg As String
        Dim frmPrgBar As frmProgress = New frmProgress()
        ' Counts records actually written; it starts at 0 even when the loop never runs.
        Dim ActCnt As Integer

        ' ボタン操作を無効にする
        SetEnableButtons(False)

        ' 画面表示を変更
        SwDisplayMode(True)

        ' LogInfoデータを更新
        Log_QueryInfo(stLogInfoData)

        ' Write csv file
        ReDim sReceivedData(BUFFER_SIZE)
        ' Open file
        If cFileIo.OpenWithDialog() Then

            ' The main form is disabled because DoEvents inside the loop pumps messages, and
            ' without this the user could start other actions mid-save.
            frmMain.Enabled = False
            frmPrgBar.Show()

            ' Ready to start loop
            ' Header : 1st line
            Call cFileIo.WriteLogInfo(stLogInfoData)

            ' Write loop
            Dim j As Integer
            ' With no records the loop is skipped, ActCnt stays 0, which equals numOfRec, so the
            ' summary reads "Finish!   Wrote 0 record(s)".
            If stLogInfoData.numOfRec > 0 Then
                ActCnt = 0
                ' Counting down writes the file in order numOfRec, numOfRec-1, ..., 1.
                For j = stLogInfoData.numOfRec To 1 Step -1
                    ' send log query
                    If Not PRINTER_ERR_LOG_QueryDetailLog(j, sReceivedData, BUFFER_SIZE) Then
                        ' This teardown of the progress form (activate main, close progress,
                        ' re-enable main) is repeated on each exit path. On these two error paths
                        ' the file is closed and the summary message is skipped.
                        frmMain.Activate()
                        frmPrgBar.Close()
                        frmMain.Enabled = True
                        MsgBox("Error occurred in sending the query command.")
                        cFileIo.Close()
                        GoTo exit_F
                    End If

                    ' parse message
                    If Not logData.Parse(sReceivedData) Then
                        frmMain.Activate()
                        frmPrgBar.Close()
                        frmMain.Enabled = True
                        MsgBox("Error occurred in parse message.")
                        cFileIo.Close()
                        GoTo exit_F
                    End If

                    ' Setting Value raises RecSelecter_ValueChanged, which queries and shows
                    ' record 1 unless sCurRecPos already equals 1.
                    If j = 1 Then RecSelecter.Value = j

                    ' write to log file
                    ActCnt = ActCnt + 1
                    frmPrgBar.ProgressMsg = ActCnt.ToString() & "/" & stLogInfoData.numOfRec.ToString() & " records"
                    ' VB "/" yields a Double, e.g. 1 of 3 records gives 33.33...
                    frmPrgBar.ProgressValue = (ActCnt / stLogInfoData.numOfRec) * 100
                    frmPrgBar.Update()
                    ' Lets the progress form repaint and process its abort button between records.
                    Application.DoEvents()

                    cFileIo.WriteLogRecord(logData)

                    ' 中止ボタン押されたらエラーログ読み込み中止
                    If frmPrgBar.IsAborting Then
                        ' Leaves the selector on the last record written, e.g. numOfRec = 40
                        ' aborted after the 10th write leaves j = 31.
                        RecSelecter.Value = j
                        Exit For
                    End If
                Next
            End If

            frmMain.Activate()
            frmPrgBar.Close()
            frmMain.Enabled = True

            ' Close File
            cFileIo.Close()

            ' メッセージ出力
            Dim retMsg As String
            ' Only a full pass matches; the aborted example above gives "Abort...    Wrote 10
            ' record(s)".
            If ActCnt = stLogInfoData.numOfRec Then
                retMsg = "Finish!"
            Else
                retMsg = "Abort... "
            End If
            displayMsg = retMsg & "   Wrote " & ActCnt.ToString & " record(s)"
            MsgBoxAuto(displayMsg, 1, vbOKOnly)
' Reached both by normal completion and by the two error jumps; in either case the buttons are
' re-enabled below.
exit_F:
            Erase sReceivedData
        End If

        ' ボタン操作を有効に戻す
        SetEnableButtons(True)

    End Sub

    ''' <summary>
    ''' Shows the record chosen in RecSelecter, clamping the value into 1..numOfRec (0 when the log
    ''' is empty). On a failed query it reverts to the previous record and queries it again so the
    ''' labels keep showing valid data.
    ''' </summary>
    Private Sub RecSelecter_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecSelecter.ValueChanged
        ' 指定されたレコード番号の情報を表示する

        Dim oldValue As Integer

        ' レコード番号が変わってなければ再描画しない
        If (sCurRecPos = RecSelecter.Value) Then Exit Sub

        ' ボタンを無効にする
        SetEnableButtons(False)

        ' RecSelecterの値を変更すると再度このイベントが発生するので、イベントハンドラ登録を一旦削除
        RemoveHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged

        ' With an empty log the selector is forced to 0 and sCurRecPos is left unchanged.
        If (stLogInfoData.numOfRec = 0) Then
            RecSelecter.Value = 0
        Else
            ' Example: numOfRec = 5 and the user enters 9, so Value becomes 5, sCurRecPos 5, and
            ' record 5 is queried.
            If RecSelecter.Value < 1 Then
                RecSelecter.Value = 1
            ElseIf RecSelecter.Value > stLogInfoData.numOfRec Then
                RecSelecter.Value = stLogInfoData.numOfRec
            End If
            ' Kept so a failed read can fall back; if it holds REQ_CURRENT_LOG the fallback
            ' re-reads the current log.
            oldValue = sCurRecPos
            sCurRecPos = RecSelecter.Value

            If Not Log_QueryRec(sCurRecPos) Then
                ' エラー時は元に戻す
                sCurRecPos = oldValue
                Log_QueryRec(sCurRecPos)
            End If
        End If

        ' イベントハンドラ登録を再開
        AddHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged

        ' ボタンを有効にする
        SetEnableButtons(True)

    End Sub

    ''' <summary>
    ''' Record number 0 in the detail query returns the info block rather than a record. On success
    ''' the parsed block is stored through the ByRef parameter and displayed; on any failure a
    ''' message is shown, the info labels show "---" and False is returned.
    ''' </summary>
    Private Function Log_QueryInfo(ByRef logInfo As CX2Protocol.LogInfoStruct) As Boolean
        ' エラーログの数など
        ' logInfo : LogInfoの格納先

        Dim sReceivedData(BUFFER_SIZE) As Byte

        ' send log query
        If Not PRINTER_ERR_LOG_QueryDetailLog(0, sReceivedData, BUFFER_SIZE) Then
            MsgBox("Error in send log query command.")
        Else
            If Not logInfo.Parse(sReceivedData) Then
                MsgBox("Error in parse message.")
            Else
                DispLogInfo(logInfo)
                Erase sReceivedData
                Return True
            End If
        End If
        Erase sReceivedData
        ClearLogInfo("---")
        Return False
    End Function

    ''' <summary>
    ''' The guard lets through any recNum not above numOfRec, so with 5 records a request for 6
    ''' shows "No log data", sets the selector to 0 and returns False. Successful reads display the
    ''' record and return True; every failure path leaves the record labels showing "---".
    ''' </summary>
    Private Function Log_QueryRec(ByVal recNum As Integer) As Boolean
        ' recNum レコード番号. -1がカレント

        Dim logData As CX2Protocol.LogRecordStruct
        Dim sReceivedData(BUFFER_SIZE) As Byte

        If stLogInfoData.numOfRec >= recNum Then
            ' send log query
            If Not PRINTER_ERR_LOG_QueryDetailLog(recNum, sReceivedData, BUFFER_SIZE) Then
                MsgBox("Error in send log query command.")
                GoTo exit_F
            End If

            ' parse message
            If Not logData.Parse(sReceivedData) Then
                MsgBox("Error in parse message.")
                GoTo exit_F
            End If

            DispLogRecord(logData)

            ' The current log is not a numbered entry, so the selector keeps its value.
            If recNum <> REQ_CURRENT_LOG Then
                RecSelecter.Value = recNum
            End If
        Else
            MsgBoxAuto("No log data.", 1, vbOKOnly)
            ' This raises RecSelecter_ValueChanged when the handler is attached; with numOfRec 0
            ' it only resets the value to 0.
            RecSelecter.Value = 0
            GoTo exit_F
        End If

        ' Success returns here, ahead of exit_F, so the record labels keep the displayed values.
        Erase sReceivedData
        Return True
exit_F:
        Erase sReceivedData
        ClearLogRecord("---")
        Return False

    End Function

    ''' <summary>
    ''' Offsets are read as tenths of a millimetre, e.g. 25 becomes "2.5 mm" and -3 becomes "-0.3
    ''' mm". Gains are shown as four hex digits, e.g. 255 becomes "0x00FF". Checksums are formatted
    ''' to four hex digits before being passed to ConvertHexString.
    ''' </summary>
    Private Sub DispLogInfo(ByRef data As CX2Protocol.LogInfoStruct)
        Dim val As Double

        Label_Model.Text = data.model
        Label_SerialNo.Text = data.serialNo
        Label_Version.Text = data.version   ' 20100302 Add
        Label_CWDVer300.Text = data.cwdVersion300
        Label_CWDVer600.Text = data.cwdVersion600
        Label_CWDVerSlow.Text = data.cwdVersionSlow
        Label_CWDChkSum300.Text = ConvertHexString(data.cwdCheckSum300.ToString("X4"))
        Label_CWDChkSum600.Text = ConvertHexString(data.cwdCheckSum600.ToString("X4"))
        Label_CWDChkSumSlow.Text = ConvertHexString(data.cwdCheckSumSlow.ToString("X4"))
        Label_HeadReg.Text = data.headReg.ToString()
        Label_HeatRank.Text = data.heatRank.ToString()

        val = data.printPosOffset / 10
        Label_PrintPosOffset.Text = val.ToString("0.0") & " mm"
        val = data.cutPosOffset / 10
        Label_CutPosOffset.Text = val.ToString("0.0") & " mm"

        Label_GateTime.Text = data.gateTime.ToString()
        Label_Factry_GainR.Text = "0x" & data.factoryGainR.ToString("X4")
        Label_Factry_GainG.Text = "0x" & data.factoryGainG.ToString("X4")
        Label_Factry_GainB.Text = "0x" & data.factoryGainB.ToString("X4")
        Label_NumOfTotalRec.Text = data.numOfRec.ToString()

    End Sub

    ''' <summary>
    ''' Writes one string into every info label: "" on load and "---" after a failed query.
    ''' </summary>
    Private Sub ClearLogInfo(ByRef dispStr As String)
        Label_Model.Text = dispStr
        Label_SerialNo.Text = dispStr
        Label_Version.Text = dispStr     ' 20100302 Add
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
        Label_GateTime.Text = dispStr
        Label_Factry_GainR.Text = dispStr
        Label_Factry_GainG.Text = dispStr
        Label_Factry_GainB.Text = dispStr
        Label_NumOfTotalRec.Text = dispStr

    End Sub

    ''' <summary>
    ''' Values are shown raw, as hex, or through CX2ConvertAD conversions. Humidity is converted
    ''' using both the humidity and media temperature readings. Example: errPosition 4096 shows
    ''' "0x00001000", and ribonSensRed 123 shows "12.3".
    ''' </summary>
    Private Sub DispLogRecord(ByRef record As CX2Protocol.LogRecordStruct)
        Label_RecNo.Text = record.recNo.ToString()
        Label_ErrCode.Text = record.errCode.ToString()
        Label_PrinterSts.Text = record.printerSts.ToString()     ' FwStatus
        Label_ExtPrinterStsStr.Text = CX2Protocol.Convert_FwStatusToStr(record.printerSts)
        Label_ErrLocation.Text = "0x" & record.errPosition.ToString("X8")  ' 20100302 Change for 10 digits
        Label_TagSerialNo.Text = ConvertHexString(record.tagSerialNo.ToString("X16"))  ' 20100302 Change for 16 digits
        Label_MediaCode.Text = record.mediaCode.ToString()
        Label_MediaCodeStr.Text = CX2Protocol.Convert_MediaCodeToString(record.mediaCode)
        Label_MediaType.Text = record.mediaType.ToString()      ' 20100302 Add
        Label_RibonLotNo.Text = record.ribonLotNo
        Label_PageCapacity.Text = record.mediaCapacity.ToString()
        Label_PageCount.Text = record.pageCount.ToString()
        Label_RibonDiameter.Text = record.ribonDiameter.ToString()  '' 20110629Add
        Label_RibonDiameterFwd.Text = record.ribonDiameterLvFwd.ToString()      '' 20110629Add
        Label_RibonDiameterRew.Text = record.ribonDiameterLvRew.ToString()      '' 20110629Add
        Label_HeadTemp.Text = CX2ConvertAD.ConvTemperature(record.headTemp).ToString("F2") & " C"
        Label_MediaTemp.Text = CX2ConvertAD.ConvTemperature(record.mediaTemp).ToString("F2") & " C"
        Label_HumidityTemp.Text = CX2ConvertAD.ConvHumidity(record.humidityTemp, record.mediaTemp).ToString() & " %"
        Label_HeadVolt.Text = CX2ConvertAD.ConvHeadVoltage(record.headVolt).ToString("F2") & " V"       ' 20100302 Change Lo->Hi
        Label_HeadPosSens1.Text = record.headPosSens1.ToString()    ' 20100302 Change Lo->Hi
        Label_HeadPosSens2.Text = record.headPosSens2.ToString()    ' 20100302 Change Lo->Hi
        Label_RibonHomePosSens.Text = record.ribonHomePosSens.ToString()
        Label_RibonSensCenter.Text = CX2ConvertAD.ConvVoltage50(record.ribonSensCenter).ToString("F2") & " V" ' 20100302 Change
        Label_RibonSensRight.Text = CX2ConvertAD.ConvVoltage50(record.ribonSensRight).ToString("F2") & " V"    ' 20100302 Change
        Label_RIbonSensRed.Text = (record.ribonSensRed / 10).ToString("F1")        ' 20100302 Change
        Label_RibonSensGreen.Text = (record.ribonSensGreen / 10).ToString("F1")    ' 20100302 Change
        Label_RibonSensBlue.Text = (record.ribonSensBlue / 10).ToString("F1")      ' 20100302 Change
        Label_GainR.Text = "0x" & record.colorSensGainR.ToString("X4")      ' 20100302 Change
        Label_GainG.Text = "0x" & record.colorSensGainG.ToString("X4")     ' 20100302 Change
        Label_GainB.Text = "0x" & record.colorSensGainB.ToString("X4")    ' 20100302 Change
        Label_EndSens.Text = CX2ConvertAD.ConvVoltage50(record.endSens).ToString("F2") & " V"   ' 20100302 Change
        Label_SizeSens.Text = CX2ConvertAD.ConvVoltage50(record.sizeSens).ToString("F2") & " V"   ' 20100302 Change
        Label_OutSens.Text = CX2ConvertAD.ConvVoltage50(record.outSens).ToString("F2") & " V"    ' 20100302 Change
        Label_MarkSens.Text = CX2ConvertAD.ConvVoltage33(record.markSens).ToString("F2") & " V"  ' 20100302 Change
        Label_CUtterHomePosL.Text = record.cutterHomePosLeft.ToString()
        Label_CutterHomePosR.Text = record.cutterHomePosRight.ToString()
        Label_BreakSens.Text = record.breakSens.ToString()
        Label_CoverSens.Text = record.coverSens.ToString()
        Label_DustBoxSens.Text = record.dustBoxSens.ToString()      ' 20100302 Add
        Label_CoolFunErrSignal.Text = record.coolFunErrSignal.ToString()    ' 20100302 Add
        Label_PrintResolution.Text = record.printResolution.ToString()
        Label_LifeCount.Text = record.lifeCount.ToString()
        Label_PaperPos.Text = record.paperPos.ToString()
        Label_RibonPos.Text = record.ribonPos.ToString()
        Label_RibonTension.Text = record.ribonTension.ToString()
        Label_MotorDutyMain.Text = record.motorDutyMain.ToString()
        Label_MotorDutyRewind.Text = record.motorDutyRewind.ToString()
        Label_HeadPulseLife.Text = record.headPulseLife.ToString()
        Label_HeadDistanceLife.Text = record.headDistanceLife.ToString()    ' 20100302 Add
        Label_CutMotorLife.Text = record.cutMotorLife.ToString()
        Label_HeadupMotorLife.Text = record.headupMotorLife.ToString()
        Label_RibonTensionMotorLife.Text = record.ribonTensionMotorLife.ToString()
        Label_RibonFwdMotorLife.Text = record.ribonFwdMotorLife.ToString()      ' 20100302 Add
        Label_RibonRewMotorLife.Text = record.ribonRewMotorLife.ToString()      ' 20100302 Add
        Label_CoolFunLife.Text = record.coolFunLife.ToString()  ' 20100302 Add
    End Sub

    ''' <summary>
    ''' Counterpart of DispLogRecord for the same labels; "" on load, "---" after a failed record
    ''' read.
    ''' </summary>
    Private Sub ClearLogRecord(ByRef dispStr As String)
        Label_RecNo.Text = dispStr
        Label_ErrCode.Text = dispStr
        Label_PrinterSts.Text = dispStr     ' FwStatus
        Label_ExtPrinterStsStr.Text = dispStr
        Label_ErrLocation.Text = dispStr
        Label_TagSerialNo.Text = dispStr
        Label_MediaCode.Text = dispStr
        Label_MediaCodeStr.Text = dispStr
        Label_MediaType.Text = dispStr      ' 20100302 Add
        Label_RibonLotNo.Text = dispStr
        Label_PageCapacity.Text = dispStr
        Label_PageCount.Text = dispStr
        Label_RibonDiameter.Text = dispStr  '' 20110629Add
        Label_RibonDiameterFwd.Text = dispStr      '' 20110629Add
        Label_RibonDiameterRew.Text = dispStr      '' 20110629Add
        Label_HeadTemp.Text = dispStr
        Label_MediaTemp.Text = dispStr
        Label_HumidityTemp.Text = dispStr
        Label_HeadVolt.Text = dispStr
        Label_HeadPosSens1.Text = dispStr
        Label_HeadPosSens2.Text = dispStr
        Label_RibonHomePosSens.Text = dispStr
        Label_RibonSensCenter.Text = dispStr
        Label_RibonSensRight.Text = dispStr
        Label_RIbonSensRed.Text = dispStr
        Label_RibonSensGreen.Text = dispStr
        Label_RibonSensBlue.Text = dispStr
        Label_GainR.Text = dispStr
        Label_GainG.Text = dispStr
        Label_GainB.Text = dispStr
        Label_EndSens.Text = dispStr
        Label_SizeSens.Text = dispStr
        Label_OutSens.Text = dispStr
        Label_MarkSens.Text = dispStr
        Label_CUtterHomePosL.Text = dispStr
        Label_CutterHomePosR.Text = dispStr
        Label_BreakSens.Text = dispStr
        Label_CoverSens.Text = dispStr
        Label_DustBoxSens.Text = dispStr
        Label_CoolFunErrSignal.Text = dispStr
        Label_PrintResolution.Text = dispStr
        Label_LifeCount.Text = dispStr
        Label_PaperPos.Text = dispStr
        Label_RibonPos.Text = dispStr
        Label_RibonTension.Text = dispStr
        Label_MotorDutyMain.Text = dispStr
        Label_MotorDutyRewind.Text = dispStr
        Label_HeadPulseLife.Text = dispStr
        Label_HeadDistanceLife.Text = dispStr
        Label_CutMotorLife.Text = dispStr
        Label_HeadupMotorLife.Text = dispStr
        Label_RibonTensionMotorLife.Text = dispStr
        Label_RibonFwdMotorLife.Text = dispStr    ' 20100302 Add
        Label_RibonRewMotorLife.Text = dispStr    ' 20100302 Add
        Label_CoolFunLife.Text = dispStr          ' 20100302 Add
    End Sub

    ''' <summary>
    ''' A failed start is followed by MonitorLog_End so the timer, the file and the displayed
    ''' settings are reset together.
    ''' </summary>
    Private Sub Button_MonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MonStart.Click
        If Not MonitorLog_Start() Then
            MonitorLog_End()
        Else
            Label_TimeStamp.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' A Forever run stops at once; counted or timed runs ask first, and Cancel leaves the timer
    ''' running. The timestamp is cleared in both cases.
    ''' </summary>
    Private Sub Button_MonStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MonStop.Click
        If sMonPrmRepeatType = DlgMonitorConfig.MonRepeatType.Forever Then
            MonitorLog_End()
        Else
            ' Forever以外の場合はユーザに確認する
            If MsgBox("Are you sure want to abort?", vbOKCancel) = vbOK Then
                MonitorLog_End()
            End If
        End If

        Label_TimeStamp.Text = ""
    End Sub

    ''' <summary>
    ''' Polls one current record per tick: LED on, capture request, query, parse, display, CSV write
    ''' with elapsed milliseconds, then the stop check. Any failure or a reached limit ends the
    ''' whole run through MonitorLog_End.
    ''' </summary>
    Private Sub Timer_GetLog_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_GetLog.Tick
        Dim logData As CX2Protocol.LogRecordStruct
        Dim sReceivedData() As Byte
        Dim displayMsg As String
        Dim repeatTime As Integer

        ' Stopped during the work and restarted only at the end, so a slow poll or a message box
        ' cannot overlap the next tick; the interval runs from the end of one poll to the next.
        Timer_GetLog.Enabled = False

        ReDim sReceivedData(BUFFER_SIZE)

        ' 取得時LED点灯
        Label_MonLED.BackColor = Color.Chartreuse
        ' Timer_MonLED turns the LED grey again on its first tick, giving a short flash per poll.
        Timer_MonLED.Enabled = True

        ' FWのLog取得要求
        If Not PRINTER_ERR_LOG_RequetRecord() Then
            MsgBox(" Error in send log request.")
            GoTo exit_F
        End If

        ' send log query
        If Not PRINTER_ERR_LOG_QueryDetailLog(REQ_CURRENT_LOG, sReceivedData, BUFFER_SIZE) Then
            MsgBox("Error in send log query command.")
            GoTo exit_F
        End If

        ' parse message
        If Not logData.Parse(sReceivedData) Then
            MsgBox("Error in parse message.")
            GoTo exit_F
        End If

        DisplayNowTime()

        ' Recordの表示
        DispLogRecord(logData)

        ' ファイルにRecordを書き込む
        csvMonLogFile.WriteLogRecordWithTimeStamp(logData, sMonStopWatch.ElapsedMilliseconds)

        sMonMeasCount = sMonMeasCount + 1

        ' RepeatType確認してFinished状態遷移?
        Select Case sMonPrmRepeatType
            ' Here sMonPrmRepeatTime is a count, e.g. 100 polls: the 100th tick shows "100/100
            ' times" and ends the run.
            Case DlgMonitorConfig.MonRepeatType.Count
                Label_MonTime.Text = sMonMeasCount.ToString() & "/" & sMonPrmRepeatTime.ToString() & " times"
                If sMonMeasCount >= sMonPrmRepeatTime Then
                    displayMsg = "Completed!"
                    MsgBoxAuto(displayMsg, 2, vbOKOnly)
                    GoTo exit_F
                End If
            Case DlgMonitorConfig.MonRepeatType.Time
                ' Assigning the Double to an Integer rounds to the nearest whole second, so 99.6 s
                ' gives 100 and a 100-second run completes. The check runs only after a poll, so
                ' the last poll can land past the limit.
                repeatTime = sMonStopWatch.Elapsed.TotalSeconds
                Label_MonTime.Text = repeatTime.ToString() & "/" & sMonPrmRepeatTime.ToString() & " sec"
                If repeatTime >= sMonPrmRepeatTime Then
                    displayMsg = "Completed!"
                    MsgBoxAuto(displayMsg, 2, vbOKOnly)
                    GoTo exit_F
                End If
            ' Forever runs show only the poll count and continue until stopped or until an error.
            Case Else
                Label_MonTime.Text = sMonMeasCount.ToString() & " times"
        End Select

        Erase sReceivedData

        Timer_GetLog.Enabled = True
        Exit Sub

exit_F:
        Erase sReceivedData
        MonitorLog_End()
    End Sub

    ''' <summary>
    ''' Disables the configuration controls, opens the CSV file, enables logging on the printer,
    ''' writes the info block as the file header, then starts the timer and the stopwatch. Every
    ''' failure restores the controls and returns False.
    ''' </summary>
    Private Function MonitorLog_Start() As Boolean
        ' returns True if Sucess. 

        Dim logInfo As CX2Protocol.LogInfoStruct
        ' ボタンの無効化
        Button_MonStart.Enabled = False
        Button_MonStop.Enabled = True
        Button_MonitorConf.Enabled = False
        TextBox_OutputFilename.Enabled = False

        ' 測定回数初期化
        sMonMeasCount = 0

        ' File Open
        csvMonLogFile.Filename = sMonPrmFilepath & "\" & sMonPrmFilename
        ' The full path is shown before opening, so an open failure still shows the intended
        ' location.
        TextBox_OutputFilename.Text = System.IO.Path.GetFullPath(csvMonLogFile.Filename)

        If Not csvMonLogFile.Open() Then
            Dim displayMsg As String
            displayMsg = "File open error. (" & csvMonLogFile.Filename & ")"
            ' Open failures are reported with MsgBoxAuto, while the printer command failure below
            ' uses a plain MsgBox.
            MsgBoxAuto(displayMsg, 3, vbOKOnly)
            GoTo exit_F
        End If

        ' send log enable
        If Not PRINTER_ERR_LOG_Enable() Then
            MsgBox("Error in send log query command.")
            GoTo exit_F
        End If

        ' LogInfoの取得と表示
        Log_QueryInfo(logInfo)

        ' ファイルInfoを書き込む。
        csvMonLogFile.WriteLogInfo(logInfo)

        ' Performを無効にして、次のペリオドを開始後に、Logを取得。
        Timer_GetLog.Interval = sMonPrmInterval
        ' The first tick can only run after this handler returns to the message loop, so the
        ' stopwatch reset below still happens before any record is timestamped.
        Timer_GetLog.Enabled = True

        ' 前回の計測経過時間リセットして、再計測開始
        sMonStopWatch.Reset()
        sMonStopWatch.Start()

        Return True

exit_F:
        Button_MonStart.Enabled = True
        Button_MonStop.Enabled = False
        Button_MonitorConf.Enabled = True
        TextBox_OutputFilename.Enabled = True
        Return False
    End Function

    ''' <summary>
    ''' Restores the controls, stops polling and closes the file. It runs after a stop, a completed
    ''' run, any poll error and a failed start.
    ''' </summary>
    Private Sub MonitorLog_End()
        ' ボタンの有効化
        Button_MonStart.Enabled = True
        Button_MonStop.Enabled = False
        Button_MonitorConf.Enabled = True
        TextBox_OutputFilename.Enabled = True

        ' 機会の停止
        Timer_GetLog.Enabled = False

        ' ファイルのクローズ
        csvMonLogFile.Close()

        ' Intervalは常時表示なので無効化してもそのまま
        MonitorPram_Disp()

    End Sub

    ''' <summary>
    ''' The mode is chosen by comparing the tab's caption with "ErrorLog", so changing that caption
    ''' changes which tab counts as error-log mode.
    ''' </summary>
    Private Sub TabControl_FuncSw_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl_FuncSw.SelectedIndexChanged
        ' TabPage切り替えたときのイベントハンドラ

        ' ありうるのはエラーログタブとモニタータブ
        If TabControl_FuncSw.SelectedTab.Text = "ErrorLog" Then
            sbErrLogMode = True
        Else
            sbErrLogMode = False
        End If
        ' Errlogモードに応じたDisplayの操作
        SwDisplayMode(sbErrLogMode)

    End Sub

    ''' <summary>
    ''' Shows the record selector and count in error-log mode and the timestamp in monitor mode.
    ''' Button_GetCurrentLog_Click switches to monitor layout without changing sbErrLogMode.
    ''' </summary>
    Private Sub SwDisplayMode(ByVal bErrLogMode As Boolean)
        ' エラーログ表示にするときにTrue, モニター表示のときにFalse
        RecSelecter.Visible = bErrLogMode
        Label_RecSelectorUnit.Visible = bErrLogMode
        Label_RecSelectorPer.Visible = bErrLogMode
        Label_NumOfTotalRec.Visible = bErrLogMode

        Label_TimeStamp.Visible = Not bErrLogMode
    End Sub

    ''' <summary>
    ''' 24-hour time on a second line, e.g. "14:05:09".
    ''' </summary>
    Private Sub DisplayNowTime()
        ' 表示日時を更新する
        Label_TimeStamp.Text = "Measurement at " & vbCrLf & Format(Now, "HH:mm:ss")  ' 現在日時表示

    End Sub

    ''' <summary>
    ''' Settings are copied into the dialog and copied back only on OK, so Cancel leaves them
    ''' unchanged. The button is disabled during a run, so a run's settings cannot change while it
    ''' is active.
    ''' </summary>
    Private Sub Button_MonitorConf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MonitorConf.Click
        Dim monConfDialog As DlgMonitorConfig

        monConfDialog = New DlgMonitorConfig()
        monConfDialog.Interval = sMonPrmInterval
        monConfDialog.RepeatTime = sMonPrmRepeatTime
        monConfDialog.RepeatType = sMonPrmRepeatType
        monConfDialog.FilePath = sMonPrmFilepath
        monConfDialog.FileName = sMonPrmFilename

        If monConfDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            sMonPrmInterval = monConfDialog.Interval
            sMonPrmRepeatTime = monConfDialog.RepeatTime
            sMonPrmRepeatType = monConfDialog.RepeatType
            sMonPrmFilepath = monConfDialog.FilePath
            sMonPrmFilename = monConfDialog.FileName

            MonitorPram_Disp()

        End If
        monConfDialog.Close()
    End Sub

    ''' <summary>
    ''' sMonPrmRepeatTime means a count or a number of seconds depending on the repeat type, so the
    ''' label unit follows that type.
    ''' </summary>
    Private Sub MonitorPram_Disp()
        Select Case sMonPrmRepeatType
            Case DlgMonitorConfig.MonRepeatType.Count
                Label_MonTime.Text = sMonPrmRepeatTime.ToString() & " times"
            Case DlgMonitorConfig.MonRepeatType.Time
                Label_MonTime.Text = sMonPrmRepeatTime.ToString() & " sec"
            Case Else
                Label_MonTime.Text = "Forever "
        End Select

        Label_MonInterval.Text = sMonPrmInterval.ToString() & " msec"

        TextBox_OutputFilename.Text = System.IO.Path.GetFullPath(sMonPrmFilepath & "\" & sMonPrmFilename)
    End Sub

    ''' <summary>
    ''' Single-shot: it disables itself after restoring the LED color.
    ''' </summary>
    Private Sub Timer_MonLED_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_MonLED.Tick
        Label_MonLED.BackColor = Color.DarkGray
        Timer_MonLED.Enabled = False
    End Sub

    ''' <summary>
    ''' While monitoring, switching to the tab at index 0 is refused. This checks by index, while
    ''' SelectedIndexChanged checks by caption, so both must refer to the same tab.
    ''' </summary>
    Private Sub TabControl_FuncSw_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl_FuncSw.Selecting
        If Timer_GetLog.Enabled = True Then
            If e.TabPageIndex = 0 Then
                ' 動作中のErrLogタブ選択は拒否
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Re-enables the main form's menu entry for this form.
    ''' </summary>
    Private Sub frmPrinterLog_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmMain.mnuOptionErrorLog.Enabled = True
    End Sub
End Class
