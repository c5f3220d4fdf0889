''' <summary>
''' Data, firmware, file and window jobs: Write All data and Check CWD Version, Flash rom writer,
''' File Open and Print, Port setting, Cascade, About and Exit, each started from the menus.
''' </summary>
Public Class FileJobTests
    Implements IDisposable

    ''' <summary>
    ''' Unlike in DevToolTests, main is made in the constructor after WriteState, so the window
    ''' starts from the fresh state.
    ''' </summary>
    Private ReadOnly main As frmMain
    ''' <summary>
    ''' The process id keeps parallel runs apart, and the trailing separator allows folder &amp;
    ''' name.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "ds2tools-files-" & Process.GetCurrentProcess().Id) & Path.DirectorySeparatorChar

    Public Sub New()
        Program.WriteState()
        main = Program.Main()
        Directory.CreateDirectory(folder)
        Program.Messages.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Program.Run(Sub()
                        ' ToArray copies OpenForms first, because closing a form removes it from
                        ' that collection while it is being enumerated.
                        For Each frame As frmImageFrame In Application.OpenForms.OfType(Of frmImageFrame)().ToArray()
                            frame.Close()
                        Next
                    End Sub)
        Program.Messages.Clear()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Writes a file of n bytes (i * 7 Mod 256) into the test folder; gives its 16-bit sum as 4 hex digits.</summary>
    Private Function WriteFile(ByVal name As String, ByVal n As Integer) As String
        ' Dim data(n - 1) gives exactly n bytes.
        Dim data(n - 1) As Byte
        For i As Integer = 0 To n - 1
            ' Mod is applied after the multiplication, so every value is 0 to 255 and CByte cannot
            ' overflow.
            data(i) = CByte(i * 7 Mod 256)
        Next
        File.WriteAllBytes(folder & name, data)
        ' FileAnswer is set to this file, as each test does before a menu job that picks a file.
        Program.FileAnswer = folder & name
        ' Worked example: for n = 100 the bytes sum to 11866. Masking to 16 bits keeps 11866,
        ' which prints as 2E5A.
        Return (data.Sum(Function(b) CInt(b)) And &HFFFF).ToString("X4")
    End Function

    <Fact>
    Public Sub WriteAllDataSendsNameAndBytesThenCheckCwdVersionShowsThem()
        Dim sum As String = WriteFile("TEST01.cwd", 100)
        Dim shown As New List(Of String)
        ' Status strip items are recorded as they are added. The handler is removed in the same
        ' Run, so later items are not counted.
        Dim recordStatus As ToolStripItemEventHandler = Sub(s, e) shown.Add(e.Item.Text)
        Program.Run(Sub()
                        AddHandler main.StatusStrip1.ItemAdded, recordStatus
                        main.mnuCtlWriteData.PerformClick()
                        RemoveHandler main.StatusStrip1.ItemAdded, recordStatus
                    End Sub)
        Assert.Equal({"SENDING!"}, shown)
        ' The file name is stored upper-cased: TEST01.cwd becomes TEST01.CWD.
        Assert.Equal("TEST01.CWD", Program.State("CWD_VERSION_SLOW"))
        Assert.Equal(sum, Program.State("CWD_CHECKSUM_300"))
        ' 100 bytes are written but the stored size is 128, the next multiple of 32.
        Assert.Equal("128", Program.State("CWD_SIZE"))
        ' After a successful write, FilePath2 holds the folder of the file that was sent.
        Assert.Equal(folder, Module1.FilePath2)

        Dim form As frmChecksum = Program.Open(Of frmChecksum)(main.mnuVersionChk)
        Program.Run(Sub()
                        form.Button_Get.PerformClick()
                        ' Worked example: checksum 2E5A is shown as "2E 5A ", two digits and a
                        ' space per byte.
                        Dim pairs As String = sum.Substring(0, 2) & " " & sum.Substring(2) & " "
                        Assert.Equal({"TEST01.CWD", "TEST01.CWD", "TEST01.CWD", pairs, pairs, pairs},
                                     {form.Label_CWDVersion300.Text, form.Label_CWDVersion600.Text, form.Label_CWDVersion610.Text,
                                      form.Label_CWDChecksum300.Text, form.Label_CWDChecksum600.Text, form.Label_CWDChecksum610.Text})
                    End Sub)
        Assert.Empty(Program.Messages)
    End Sub

    <Fact>
    Public Sub FlashRomWriterWaitsFiveSecondsAndSendsTheFilePaddedTo32Bytes()
        Dim sum As String = WriteFile("ROM.s", 100)
        Dim watch As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        Program.Run(Sub() main.mnuOptionFlashProgram.PerformClick())
        ' The job must take at least five seconds. The upper bound allows for a slow machine.
        Assert.InRange(watch.ElapsedMilliseconds, 5000, 15000)
        Assert.Equal("128", Program.State("FIRMWARE_SIZE"))
        ' The expected sum covers only the 100 written bytes, so the 28 bytes added to reach 128
        ' must not change it.
        Assert.Equal(sum, Program.State("FIRMWARE_SUM"))
        Assert.Empty(Program.Messages)
    End Sub

    <Fact>
    Public Sub WithoutPrinterWriteAllDataAndFlashRomWriterSayNotRespondingAndSendNothing()
        ' FilePath2 is cleared so folderAfterWrite can show whether Write All data stored the
        ' folder.
        Module1.FilePath2 = ""
        Dim folderAfterWrite As String = Nothing
        Program.WithoutPrinter(Sub()
                                   WriteFile("NOPRN.cwd", 64)
                                   main.mnuCtlWriteData.PerformClick()
                                   folderAfterWrite = Module1.FilePath2
                                   WriteFile("ROM.s", 100)
                                   main.mnuOptionFlashProgram.PerformClick()
                               End Sub)
        Assert.Equal({"Printer not responding", "Printer not responding"}, Program.Messages)
        ' With no answer, the CWD entries read as an empty version and a 0000 checksum, and no
        ' firmware size is stored.
        Assert.Equal("", Program.State("CWD_VERSION_300"))
        Assert.Equal("0000", Program.State("CWD_CHECKSUM_300"))
        Assert.Null(Program.State("FIRMWARE_SIZE"))
        ' Write All data remembers the folder only after a write; Flash rom writer remembers it anyway.
        Assert.Equal("", folderAfterWrite)
        Assert.Equal(folder, Module1.FilePath2)
        ' No status item, not even SENDING!, is left on the strip after the refused write.
        Program.Run(Sub() Assert.Equal(0, main.StatusStrip1.Items.Count))
    End Sub

    ''' <summary>The completed jobs of every CUPS queue, as lpstat lists them.</summary>
    Private Function CompletedJobs() As String()
        ' UseShellExecute must be False for RedirectStandardOutput to work. Splitting on LF and
        ' dropping empty entries gives one line per completed job.
        Using lpstat As Process = Process.Start(New ProcessStartInfo("lpstat", "-W completed -o") With {.RedirectStandardOutput = True, .UseShellExecute = False})
            Return lpstat.StandardOutput.ReadToEnd().Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    <Fact>
    Public Sub OpenBmpAndJpgEachInItsWindowAndPrintTheActiveOne()
        Using picture As New System.Drawing.Bitmap(240, 180)
            picture.Save(folder & "a.bmp", System.Drawing.Imaging.ImageFormat.Bmp)
            picture.Save(folder & "b.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        ' Print stays disabled until an image window is open.
        Program.Run(Sub() Assert.False(main.mnuFilePrint.Enabled))
        For Each name As String In {"a.bmp", "b.jpg"}
            Program.FileAnswer = folder & name
            Program.Run(Sub() main.mnuFileOpen.PerformClick())
        Next
        Program.Run(Sub()
                        Dim frames = Application.OpenForms.OfType(Of frmImageFrame)()
                        ' Titles are the bare file names, in the order the windows opened.
                        Assert.Equal({"a.bmp", "b.jpg"}, frames.Select(Function(f) f.Text))
                        Assert.All(frames, Sub(f) Assert.Equal(New System.Drawing.Size(240, 180), f.PictureBox1.Image.Size))
                    End Sub)
        ' After its first paint each window shows the whole picture inside its borders.
        Program.WaitFor(Function() Application.OpenForms.OfType(Of frmImageFrame)().All(Function(f) f.ClientSize = New System.Drawing.Size(240, 180)))
        ' FilePath1 takes the folder of the opened images.
        Assert.Equal(folder, Module1.FilePath1)
        Program.WaitFor(Function() main.mnuFilePrint.Enabled)

        ' Completed jobs are listed before printing, so Except finds only the new job. lpstat
        ' names jobs as queue-id.
        Dim before() As String = CompletedJobs()
        Dim queue As String = Nothing
        Program.Run(Sub()
                        main.mnuFilePrint.PerformClick()
                        ' The queue is read from PrintDialog1 after the click, which is the
                        ' printer the job was sent to.
                        queue = main.PrintDialog1.PrinterSettings.PrinterName
                    End Sub)
        Program.WaitFor(Function() CompletedJobs().Except(before).Any(Function(job) job.StartsWith(queue & "-")))
        Assert.Empty(Program.Messages)
    End Sub

    <Fact>
    Public Sub PrintWithAnotherWindowActivePrintsNothingAndFailsNot()
        ' The printer status window is made the active child before printing.
        Program.Run(Sub() main.mnuPrinterStatus.PerformClick())
        Program.Run(Sub()
                        ' The handler is called directly because PerformClick does nothing while
                        ' mnuFilePrint is disabled, and no image window is open here.
                        main.mnuFilePrint_Click(main.mnuFilePrint, EventArgs.Empty)
                        Program.OpenForm(Of frmPrinterStatus)().Close()
                    End Sub)
        Assert.Empty(Program.Messages)
    End Sub

    <Fact>
    Public Sub OpenOfAFileThatIsNoImageOpensNoWindowAndKeepsTheFolder()
        File.WriteAllText(folder & "c.jpg", "no picture")
        Program.FileAnswer = folder & "c.jpg"
        ' FilePath1 is cleared so the test can show that a file that is not an image does not
        ' update it.
        Module1.FilePath1 = ""
        Program.Run(Sub() main.mnuFileOpen.PerformClick())
        Assert.Null(Program.OpenForm(Of frmImageFrame)())
        Assert.Equal("", Module1.FilePath1)
        Assert.Empty(Program.Messages)
    End Sub

    ''' <summary>Runs lpadmin with the given arguments and waits for it.</summary>
    Private Sub Lpadmin(ByVal arguments As String)
        ' WaitForExit makes sure the queue is added or removed before the next step runs.
        Process.Start("lpadmin", arguments).WaitForExit()
    End Sub

    <Fact>
    Public Sub PortSettingListsBothUsbQueuesAndConnectsToTheSecond()
        Const queue As String = "ZZStandInPrinter2"
        Dim key As String = "SYSTEM\CurrentControlSet\Control\Print\Printers\" & queue
        ' CvPort is recorded before the test so it can be compared while connected to the new
        ' queue and after restoring.
        Dim port As Integer = GetCvPort.CvPort
        Dim listed() As String = Nothing
        Dim connected() As String = Nothing
        Dim handle As Integer
        Try
            Lpadmin("-p " & queue & " -E -v file:///dev/null")
            Using portKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(key)
                ' The Port value of the queue's Printers key is what the port setting dialog
                ' should connect to.
                portKey.SetValue("Port", "USB002")
            End Using
            ' Mono lists the added queue first.
            Program.Run(Sub()
                            main.mnuPortSetting.PerformClick()
                            listed = DS2Tools.My.MyProject.Forms.frmPortSetting.Combo1.Items.Cast(Of String)().ToArray()
                        End Sub)
            ' Both the port name and Cx2Stat.ConnectedPort are read right after the dialog
            ' connected.
            connected = {GetCvPort.PrinterPortName, Cx2Stat.ConnectedPort}
            handle = GetCvPort.CvPort
        Finally
            ' The queue and key are removed, then Port setting runs again so the program
            ' reconnects to the remaining queue, as the last assertions check.
            Lpadmin("-x " & queue)
            Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree(key, False)
            Program.Run(Sub() main.mnuPortSetting.PerformClick())
        End Try
        Assert.Equal({queue, "StandInPrinter"}, listed)
        Assert.Equal({"USB002", "USB002"}, connected)
        ' The handle during the second connection differs from the first, and after restoring it
        ' equals the original again.
        Assert.NotEqual(port, handle)
        Assert.Equal(port, GetCvPort.CvPort)
        Assert.Equal("USB001", Cx2Stat.ConnectedPort)
        Assert.Empty(Program.Messages)
    End Sub

    <Fact>
    Public Sub CascadeSetsTheWindowsOneStepApart()
        Using picture As New System.Drawing.Bitmap(40, 30)
            picture.Save(folder & "a.bmp", System.Drawing.Imaging.ImageFormat.Bmp)
        End Using
        Program.FileAnswer = folder & "a.bmp"
        Program.Run(Sub() main.mnuFileOpen.PerformClick())
        ' Opening the same file twice gives two windows.
        Program.Run(Sub() main.mnuFileOpen.PerformClick())
        Program.Run(Sub()
                        For Each child As Form In main.MdiChildren
                            ' Both windows are first moved to one spot, so Cascade must be what
                            ' spreads them.
                            child.Location = New System.Drawing.Point(300, 300)
                        Next
                        main.mnuWindowCascade.PerformClick()
                        Dim spots() As System.Drawing.Point = main.MdiChildren.OfType(Of frmImageFrame)().Select(Function(f) f.Location).ToArray()
                        Dim stepSize As Integer = spots(1).X - spots(0).X
                        Assert.NotEqual(0, stepSize)
                        ' The step must be nonzero and the same along X and Y.
                        Assert.Equal(stepSize, spots(1).Y - spots(0).Y)
                    End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheNameAndVersion()
        Dim about As frmAbout = Program.Open(Of frmAbout)(main.mnuHelpAbout)
        Program.Run(Sub()
                        ' The version text comes from the assembly that holds frmMain.
                        Assert.Equal({"About DS2-Tools", "DS2-Tools", "Version " & GetType(frmMain).Assembly.GetName().Version.ToString()},
                                     {about.Text, about.labTitle.Text, about.labVersion.Text})
                        about.cmdOK.PerformClick()
                    End Sub)
        ' cmdOK closes the About window, so no frmAbout is left open.
        Assert.Null(Program.OpenForm(Of frmAbout)())
    End Sub

    <Fact>
    Public Sub ExitSavesPositionAndFoldersAndTheProgramStartsAgain()
        Dim bounds As System.Drawing.Rectangle
        Module1.FilePath1 = folder & "images"
        Module1.FilePath2 = folder & "data"
        Program.Run(Sub()
                        bounds = main.Bounds
                        ' Bounds are read before Exit, because main is disposed afterwards.
                        main.mnuFileExit.PerformClick()
                    End Sub)
        Assert.True(main.IsDisposed)
        Assert.Equal({bounds.Left, bounds.Top, bounds.Width, bounds.Height}.Select(Function(n) n.ToString()),
                     {"MainLeft", "MainTop", "MainWidth", "MainHeight"}.Select(Function(name) GetSetting("DS2Tools", "Settings", name)))
        Assert.Equal({folder & "images", folder & "data"}, {GetSetting("DS2Tools", "Path", "Path1"), GetSetting("DS2Tools", "Path", "Path2")})

        ' Both folders are cleared, so the restart can only get them back from the saved settings.
        Module1.FilePath1 = ""
        Module1.FilePath2 = ""
        ' Program.Main gives a new main window, which must reload the saved folders.
        Dim again As frmMain = Program.Main()
        Assert.NotSame(main, again)
        Assert.Equal({folder & "images", folder & "data"}, {Module1.FilePath1, Module1.FilePath2})
        Assert.Empty(Program.Messages)
    End Sub
End Class
