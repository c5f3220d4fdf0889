''' <summary>
''' Forms that only the hidden DevTool and Error Log menus open, each opened inside the main window
''' as those menus open it, on the stand-in printer; and the monitor log files they write.
''' </summary>
Public Class DevToolTests
    Implements IDisposable

    ''' <summary>
    ''' The main window is created by this field initializer, which runs before the constructor
    ''' body. Each form that Show opens becomes one of its MDI children.
    ''' </summary>
    Private ReadOnly main As frmMain = Program.Main()
    ''' <summary>
    ''' The process id keeps separate test runs out of each other's files. The trailing separator
    ''' lets tests join a file name with a plain folder &amp; name.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "ds2tools-devtool-" & Process.GetCurrentProcess().Id) & Path.DirectorySeparatorChar
    ''' <summary>
    ''' Every form opened through Show is kept here, so Dispose can close the ones a test left open.
    ''' </summary>
    Private ReadOnly opened As New List(Of Form)

    Public Sub New()
        ' Each test starts from WriteState with no entries and an empty Messages list, so the
        ' closing assertions on Messages see only what that test produced.
        Program.WriteState()
        Directory.CreateDirectory(folder)
        Program.Messages.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list before any form closes. Forms already disposed are skipped,
        ' because Form.Close on a disposed form throws ObjectDisposedException.
        Program.Run(Sub() opened.Where(Function(f) Not f.IsDisposed).ToList().ForEach(Sub(f) f.Close()))
        Program.Messages.Clear()
        ' The recursive delete also removes every file the tests wrote into the folder.
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Opens the form that create makes inside the main window, as the DevTool menu handlers do.</summary>
    Private Function Show(Of T As Form)(ByVal create As Func(Of T)) As T
        ' form is assigned inside the delegate, so it is only read after Program.Run returns.
        Dim form As T = Nothing
        Program.Run(Sub()
                        form = create()
                        ' MdiParent is set before Show, so the form opens as a child of main, as
                        ' the menu handlers open it.
                        form.MdiParent = main
                        form.Show()
                    End Sub)
        opened.Add(form)
        Return form
    End Function

    <Fact>
    Public Sub ColorSensorPollKeepsRunningThroughAPlainReadAndARibbonPollAndRibbonErrorsFreeTheButtons()
        ' Two state entries are given here, one for the color sensor adjustment and one for the
        ' ribbon detection answers.
        Program.WriteState("CSNS_ADJ_RES=STS=2;", "RBN_DET_RES=STS=0;TIM=100;GAR=1A40;GAG=1B3C;GAB=1A40;")
        Dim form As frmColorSensorAdjustment = Show(Function() New frmColorSensorAdjustment())
        Program.Run(Sub()
                        form.Button_AdjColorSens.PerformClick()
                        form.Button_GetAdjustStatus.PerformClick()
                        ' After the adjustment starts and a plain status read is made, the color
                        ' sensor poll timer must still be running.
                        Assert.True(form.Timer_PolColorSensResult.Enabled)
                        form.Button_RibonStatus.PerformClick()
                        ' The ribbon result tick is run through AdjustmentTests.RunHandler, not by
                        ' waiting for Timer_ColorRibonStatusResult to fire.
                        AdjustmentTests.RunHandler(form, "Timer_ColorRibonStatusResult_Tick", 1)
                        ' The label reads OK while the color sensor poll is still enabled, so a
                        ' ribbon poll does not stop the sensor poll.
                        Assert.Equal({"OK", "True"}, {form.Label_RibonStatus.Text, form.Timer_PolColorSensResult.Enabled.ToString()})
                    End Sub)
        ' This time only CSNS_ADJ_RES is written, so the next ribbon poll has no RBN_DET_RES entry
        ' to read.
        Program.WriteState("CSNS_ADJ_RES=STS=2;")
        Program.Run(Sub()
                        form.Button_RibonStatus.PerformClick()
                        AdjustmentTests.RunHandler(form, "Timer_ColorRibonStatusResult_Tick", 1)
                        ' The failed ribbon poll must show Error and leave both Button_RibonStatus
                        ' and Button_MeasDiameter enabled again.
                        Assert.Equal({"Error", "True", "True"}, {form.Label_RibonStatus.Text, form.Button_RibonStatus.Enabled.ToString(), form.Button_MeasDiameter.Enabled.ToString()})
                    End Sub)
        ' There is exactly one message for the whole test, so the successful ribbon poll earlier
        ' produced none.
        Assert.Equal({"Printer not responding"}, Program.Messages)
    End Sub

    <Fact>
    Public Sub ControlActuatorSendsNumbersInRangeAndRefusesOthers()
        Program.WriteState("ACT_CTRL_RES=STS-00")
        Dim form As frmControlAct = Show(Function() New frmControlAct())
        Program.Run(Sub()
                        form.TextBox_Parameter1.Text = "7"
                        form.TextBox_Parameter2.Text = "1234"
                        ' An empty type and "123" are both refused. Send stays enabled, the result
                        ' poll is not started, and each refusal adds one message, which gives the
                        ' two expected at the end.
                        For Each type As String In {"", "123"}
                            form.TextBox_Type.Text = type
                            form.Button_Send.PerformClick()
                            Assert.Equal({"True", "False"}, {form.Button_Send.Enabled.ToString(), form.Timer_PolResult.Enabled.ToString()})
                        Next
                        ' A type of "3", with parameters 7 and 1234, is the accepted case. Its
                        ' result is then read through one Timer_PolResult tick.
                        form.TextBox_Type.Text = "3"
                        form.Button_Send.PerformClick()
                        AdjustmentTests.RunHandler(form, "Timer_PolResult_Tick", 1)
                        Assert.Equal({"OK", "True"}, {form.Label_Result.Text, form.Button_Send.Enabled.ToString()})
                    End Sub)
        Assert.Equal({"Values are empty, or invalid values.", "Values are empty, or invalid values."}, Program.Messages)
    End Sub

    <Fact>
    Public Sub HeadCorrectionWritesNoNegativeValue()
        Dim form As frmHeadCorrection = Show(Function() New frmHeadCorrection())
        Program.Run(Sub()
                        ' All nine boxes get a valid 3 first, so each later refusal comes from the
                        ' single box set to -1.
                        For Each box As TextBox In {form.txtCorBas300, form.txtCorBas600, form.txtCorBas610, form.txtExtCor300_1, form.txtExtCor600_1,
                                                    form.txtExtCor610_1, form.txtExtCor300_2, form.txtExtCor600_2, form.txtExtCor610_2}
                            box.Text = "3"
                        Next
                        ' A negative base value makes Button2 refuse with "Invalid values.".
                        form.txtCorBas300.Text = "-1"
                        form.Button2.PerformClick()
                        ' A negative value in the first extended set is named PRM1. The box is
                        ' then set back to 3 before the second set gets -1, which is named PRM2.
                        form.txtExtCor600_1.Text = "-1"
                        form.Button_ExtSet.PerformClick()
                        form.txtExtCor600_1.Text = "3"
                        form.txtExtCor610_2.Text = "-1"
                        form.Button_ExtSet.PerformClick()
                    End Sub)
        Assert.Equal({"Invalid values.", "Invalid values.(PRM1)", "Invalid values.(PRM2)"}, Program.Messages)
        ' None of the three refused buttons wrote anything: State gives Nothing for COR_BASE,
        ' COR_EXT1 and COR_EXT2.
        Assert.Equal(New String() {Nothing, Nothing, Nothing}, {Program.State("COR_BASE"), Program.State("COR_EXT1"), Program.State("COR_EXT2")})
        Program.Run(Sub()
                        form.txtCorBas300.Text = "3"
                        form.Button2.PerformClick()
                    End Sub)
        Assert.Equal("06100003", Program.State("COR_BASE"))
    End Sub

    <Fact>
    Public Sub HeadCorrectionFilesAreSentZeroFilledTo32BytesAndAnIllegalValueIsNamed()
        Dim form As frmHeadCorrection = Show(Function() New frmHeadCorrection())
        ' The file holds two lines of five comma-separated values, 1 to 10 in all.
        Dim values As String = "1,2,3,4,5" & vbCrLf & "6,7,8,9,10"
        ' The same content is saved under three extensions. Each file is chosen through FileAnswer
        ' and written by its own button. The DCD write goes through RunHandler.
        For Each name As String In {"a.drd", "a.hcd", "a.dcd"}
            File.WriteAllText(folder & name, values)
            Program.FileAnswer = folder & name
            Program.Run(Sub()
                            If name = "a.drd" Then form.cmdDRDWrite.PerformClick()
                            If name = "a.hcd" Then form.cmdHCDWrite.PerformClick()
                            If name = "a.dcd" Then AdjustmentTests.RunHandler(form, "cmdDCDWrite_Click", 1)
                        End Sub)
        Next
        ' Dot resistance: header and 10 values of 2 bytes, 52 bytes filled to 64; the others: 10 bytes filled to 32.
        Assert.Equal("00010002000300040005000600070008000900" & "0A" & New String("0"c, 24), Program.State("DOT_RES"))
        ' Worked example: each value becomes two hex digits, 01 to 0A, giving 20 digits. Then 44
        ' zeros follow, making 64 hex digits in all.
        Assert.Equal({"0102030405060708090A" & New String("0"c, 44), "0102030405060708090A" & New String("0"c, 44)},
                     {Program.State("HEAD_COR"), Program.State("DIST_COR")})
        Assert.Empty(Program.Messages)

        ' x is the fourth value read, counting across both lines, and the expected message names
        ' it as Index = 3.
        File.WriteAllText(folder & "b.drd", "1,2" & vbCrLf & "3,x")
        Program.FileAnswer = folder & "b.drd"
        Program.Run(Sub()
                        form.cmdDRDWrite.PerformClick()
                        ' FileAnswer is unchanged, so DRD and DCD both read the bad file. The same
                        ' pair of messages therefore appears twice.
                        AdjustmentTests.RunHandler(form, "cmdDCDWrite_Click", 1)
                    End Sub)
        Dim refused() As String = {"[Error] Illegal Data!! Index = 3 DATA = x", "Printer not responding"}
        Assert.Equal(refused.Concat(refused), Program.Messages)
    End Sub

    <Fact>
    Public Sub PageCountMonitorTakesASamplingRateChosenWhileStopped()
        Dim form As frmPageCountMonitor = Show(Function() New frmPageCountMonitor())
        Program.Run(Sub()
                        ' Setting Value by code does not raise TrackBar.Scroll, so the Scroll
                        ' handler is run by hand to apply the new rate.
                        form.TrackBar_SamplingHz.Value = 4
                        AdjustmentTests.RunHandler(form, "TrackBar_SamplingHz_Scroll", 1)
                        form.Button_Start.PerformClick()
                        ' Worked example: track bar value 4 gives "200ms" in the text box and a
                        ' 200 ms Timer_Monitor interval once monitoring starts.
                        Assert.Equal({"200ms", "200"}, {form.TextBox_SamplingRate.Text, form.Timer_Monitor.Interval.ToString()})
                        ' Monitoring is stopped so Timer_Monitor does not keep ticking after the
                        ' test.
                        form.Button_Stop.PerformClick()
                    End Sub)
    End Sub

    <Fact>
    Public Sub ErrorLogSavesNothingWhereNoFileCanBeMadeAndClosesItsFileWhenARecordFails()
        Program.WriteState("LOG_RECORD_2=00")
        Dim form As frmPrinterLogC = Show(Function() New frmPrinterLogC())
        ' This path points inside a folder that does not exist. Saving there must write no file
        ' and add no message.
        Program.FileAnswer = folder & "missing" & Path.DirectorySeparatorChar & "log.csv"
        Program.Run(Sub() form.Button_SaveLogFile.PerformClick())
        Assert.Empty(Program.Messages)
        Program.FileAnswer = folder & "log.csv"
        Program.Run(Sub() form.Button_SaveLogFile.PerformClick())
        ' With a folder that exists, the log file is written and its first line begins with INFO.
        Assert.StartsWith("INFO,", File.ReadAllLines(folder & "log.csv")(0))

        ' The developer log form saves the same way and gives the same INFO first line.
        Dim developer As frmPrinterLog = Show(Function() New frmPrinterLog())
        Program.FileAnswer = folder & "developer.csv"
        Program.Run(Sub() developer.Button_SaveLogFile.PerformClick())
        Assert.StartsWith("INFO,", File.ReadAllLines(folder & "developer.csv")(0))
        ' Only these two messages come from the three saves. The first save, into the missing
        ' folder, added none.
        Assert.Equal({"Error in send log query command.", "Error occurred in sending the query command."}, Program.Messages)
    End Sub

    <Fact>
    Public Sub MonitorLogNamesTakeTheDateInAnyCaseAndLogLinesKeepTheirColumnsInAnyCulture()
        Dim config As New DlgMonitorConfig() With {.FilePath = "logs", .FileName = "mon_$date.csv"}
        ' $date is replaced by eight digits, a hyphen and four digits. FilePath and the name are
        ' joined with a backslash.
        Assert.Matches("^logs\\mon_\d{8}-\d{4}\.csv$", config.GetOutputName())

        Dim log As New CSVFileIO() With {.Filename = folder & "records.csv"}
        ' The thread culture is kept so the Finally block can restore it even if a write throws.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Assert.True(log.Open())
        Try
            ' An empty name is the invariant culture. de-DE writes decimals with a comma, so
            ' identical lines prove the record does not follow the culture.
            For Each name As String In {"", "de-DE"}
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
                log.WriteLogRecordWithTimeStamp(New CX2Protocol.LogRecordStruct(), 1234)
            Next
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
            ' The log is closed in Finally, so the file is released before ReadAllLines reads it.
            log.Close()
        End Try
        Dim lines() As String = File.ReadAllLines(folder & "records.csv")
        ' Worked example: the 1234 passed in appears as 1.234, with a point, right after the REC
        ' column.
        Assert.StartsWith("REC,1.234,", lines(1))
        Assert.Equal(lines(1), lines(2))
    End Sub
End Class
