''' <summary>
''' Main MDI window of a printer maintenance tool. On load it stops unless the process is 64-bit,
''' restores the last-used folders, and collects the installed printers whose port name contains
''' "USB". It then lets the user pick one when there are several and opens a link to it through
''' Cx2Stat, retrying, aborting or skipping as the user chooses. The menu handlers open images into
''' child frames, print the active child's image to fill the page, send .cwd control data or .s
''' firmware files to the printer, and open the tool forms. FilePath1 (image folder) and FilePath2
''' (data folder) are restored here on load and saved on close, and each successful open or send
''' updates them.
''' </summary>
Friend Class frmMain
    Inherits System.Windows.Forms.Form

    '
    ' Subs and Functions
    '

    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim pPort, pnam As String
        ' Holds the button chosen in each MsgBox; it is compared against MsgBoxResult values to
        ' choose between retry, abort and ignore.
        Dim D As Short

        ' Any exception not caught by the inner Try around CvInitialize ends the application with
        ' a "DS Printer is not installed" message.
        Try
            '-----
            ' メイン・フォーム・ロード
            '-----
            '-----
            ' VB パラメータ設定
            '-----
            Me.Text = "DS2-Tools"
            Me.Icon = My.Resources.DS2_Icon
            ' The " (x64)" suffix goes with CheckSupportable, which refuses to run in a 32-bit
            ' process.
            Me.Text = Me.Text & " (x64)"
            ' End stops the application at once, before any printer scan or settings load.
            If CheckSupportable() = False Then End

            '-----
            ' デフォルト・フォルダを変更
            '-----
            ChDir(My.Application.Info.DirectoryPath)
            '-----
            ' 前回のファイル・パスを取得
            '-----
            FilePath1 = GetSetting(My.Application.Info.Title, "Path", "Path1", "")
            ' Path1 has no fallback folder, while Path2 falls back to the application's own
            ' directory on first run.
            FilePath2 = GetSetting(My.Application.Info.Title, "Path", "Path2", My.Application.Info.DirectoryPath)
            '-----
            ' CX-2用プリンタのチェック
            '-----
            Do While True
                ' The count restarts on each pass, so a retry overwrites PrinterName from index 0
                ' instead of appending duplicates.
                PrinterNum = 0
                ' Only printers whose port name contains "USB" are kept, and IndexOf matches that
                ' text case-sensitively. Example: three printers, two on USB ports, give
                ' PrinterNum = 2 with their names in PrinterName(0) and PrinterName(1).
                For Each pnam In Printing.PrinterSettings.InstalledPrinters
                    pPort = GetPortName(pnam)
                    If (pPort <> "") Then
                        If (pPort.IndexOf("USB") >= 0) Then
                            PrinterName(PrinterNum) = pnam
                            PrinterNum = PrinterNum + 1
                        End If
                    End If
                Next
                ' Reset to 0 so that when printers are found and no dialog is shown, D differs
                ' from Ignore and initialization goes ahead.
                D = 0
                If (PrinterNum = 0) Then
                    ' Retry rescans and Abort ends the application. Ignore skips the whole
                    ' initialization block, leaving CvPort as it was and going straight to the
                    ' menu setup.
                    D = MsgBox("A usable printer is not connected or the power is not on.", MsgBoxStyle.AbortRetryIgnore)
                    If (D = MsgBoxResult.Retry) Then
                        Continue Do
                    ElseIf (D = MsgBoxResult.Abort) Then
                        End
                    End If
                End If
                If (D <> MsgBoxResult.Ignore) Then
                    ' With several printers, the port-setting dialog is shown under a temporary
                    ' title and must leave Printeridx pointing at the chosen entry. Its title is
                    ' restored afterwards for the Port setting menu.
                    If (PrinterNum > 1) Then
                        ' "ポート設定"フォームを表示
                        frmPortSetting.Text = "Select printer"
                        frmPortSetting.ShowDialog()
                        frmPortSetting.Text = "Port setting"
                    Else
                        Printeridx = 0
                    End If
                    '-----
                    ' CX-2用プリンタの待機
                    '-----
                    pPort = GetPortName(PrinterName(Printeridx))
                    ' The port name is recorded here before initialization is known to succeed.
                    PrinterPortName = pPort
                    '-----
                    ' 初期化
                    '-----
                    Try
                        ' An exception from CvInitialize is not retried: its message is shown and
                        ' the application ends.
                        CvPort = Cx2Stat.CvInitialize(pPort)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        End
                    End Try
                    ' A negative value means initialization failed. Retry rescans; Ignore falls
                    ' through to Exit Do with CvPort still negative.
                    If (CvPort < 0) Then
                        D = MsgBox("Initialize Error." & vbCrLf & _
                                           "Please check the suitability of the printer and the application.", MsgBoxStyle.AbortRetryIgnore)

                        If (D = MsgBoxResult.Retry) Then
                            Continue Do
                        ElseIf (D = MsgBoxResult.Abort) Then
                            End
                        End If
                    ElseIf (Cx2Stat.RegisterPrinterName(CvPort, PrinterName(Printeridx)) <= 0) Then
                        ' A RegisterPrinterName result of zero or less is treated as a failure,
                        ' with the same retry, abort or ignore choices.
                        D = MsgBox("Initialize Error(Internal)." & vbCrLf & _
                                           "Please check the suitability of the printer and the application.", MsgBoxStyle.AbortRetryIgnore)
                        If (D = MsgBoxResult.Retry) Then
                            Continue Do
                        ElseIf (D = MsgBoxResult.Abort) Then
                            End
                        End If
                    End If
                End If
                ' Reached after a successful initialization or after an Ignore answer.
                Exit Do
            Loop
            ' Menus are set up only after the printer loop, so they appear even when the user
            ' chose Ignore.
            Call mnuSetMenuSetting()

            Exit Sub
        Catch ex As Exception
            MsgBox("DS Printer is not installed.")
            End
        End Try

    End Sub

    ''' <summary>
    ''' Window bounds are saved only when the window is not minimized, so a minimized window's
    ''' position and size are not stored.
    ''' </summary>
    Private Sub frmMain_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        '-----
        ' メイン・フォーム・アンロード
        '-----
        If (Me.WindowState <> System.Windows.Forms.FormWindowState.Minimized) Then
            SaveSetting(My.Application.Info.Title, "Settings", "MainLeft", Me.Left)
            SaveSetting(My.Application.Info.Title, "Settings", "MainTop", Me.Top)
            SaveSetting(My.Application.Info.Title, "Settings", "MainWidth", Me.Width)
            SaveSetting(My.Application.Info.Title, "Settings", "MainHeight", Me.Height)
        End If
        '-----
        ' 前回のファイル・パスを保存
        '-----
        SaveSetting(My.Application.Info.Title, "Path", "Path1", FilePath1)
        ' These keys are read back by GetSetting in frmMain_Load on the next start.
        SaveSetting(My.Application.Info.Title, "Path", "Path2", FilePath2)

    End Sub

    ''' <summary>
    ''' Opens a .jpg or .bmp file into a new frmImageFrame window, which the print handler later
    ''' reads from ActiveMdiChild.
    ''' </summary>
    Public Sub mnuFileOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileOpen.Click
        '-----
        ' ファイル・オープン
        '-----
        Dim FN As String
        Dim imageFrame As frmImageFrame
        Dim FN_STRCT As FNStructType

        ' Any runtime error, such as a file that cannot be decoded, exits silently and leaves
        ' FilePath1 unchanged.
        On Error GoTo onerr_mnuFileOpen_Click

        '----
        ' Open 操作
        '----
        With OpenFileDialog1
            .Title = "Open"
            .InitialDirectory = FilePath1
            .FileName = "" '入力ファイル名をクリア
            .Filter = "*.jpg|*.jpg|*.bmp|*.bmp"
            If .ShowDialog() = DialogResult.OK Then
                FN = .FileName
                If (FN = "") Then Exit Sub
            Else
                Exit Sub
            End If
        End With
        '----
        ' ファイル名のパス分割
        '----
        ParseFileName(FN, FN_STRCT)
        '----
        ' Open 実行
        '----
        imageFrame = New frmImageFrame
        With imageFrame
            .F_Name = FN
            ' If FN_STRCT.Type is neither "bmp" nor "jpg", the frame is still shown, but with no
            ' image and no title.
            If (FN_STRCT.Type = "bmp") Then
                .PictureBox1.Image = Image.FromFile(FN)
                .Text = FN_STRCT.Name
            ElseIf (FN_STRCT.Type = "jpg") Then
                .PictureBox1.Image = Image.FromFile(FN)
                .Text = FN_STRCT.Name
            End If
            .Show()
        End With

        ' The folder is remembered only after the frame has opened, so the next Open dialog starts
        ' there.
        FilePath1 = FN_STRCT.path
        Exit Sub

onerr_mnuFileOpen_Click:
        Exit Sub
    End Sub

    ''' <summary>
    ''' A new PrintDocument is built for each print, hooked to pd_PrintPage, and disposed once the
    ''' dialog is closed, whether or not anything was printed.
    ''' </summary>
    Public Sub mnuFilePrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFilePrint.Click

        Dim pd As New System.Drawing.Printing.PrintDocument()
        AddHandler pd.PrintPage, AddressOf pd_PrintPage

        '----
        ' プリント環境の選択
        '----
        PrintDialog1.Document = pd
        '----
        ' プリンタ設定ダイアログを表示して
        ' 「印刷」ボタンがクリックされたとき印刷を開始.
        '----
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            pd.Print()
        End If
        pd.Dispose()

    End Sub

    '----
    ' PrintDocumentのPrintPageイベントハンドラ
    '----
    Private Sub pd_PrintPage( _
        ByVal sender As System.Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' Scales the active image to cover the whole page and centres it, cropping whatever
        ' overflows.
        Dim draw As frmImageFrame
        Dim picimg As Image
        Dim fminx, fminy, frx, fry As Single
        Dim scaleFactor As Single
        Dim EMarginX As Single
        Dim EMarginY As Single

        ' The active MDI child must be a frmImageFrame holding an image; with any other child, or
        ' none, the print job is cancelled.
        draw = TryCast(ActiveMdiChild, frmImageFrame)
        If draw Is Nothing OrElse draw.PictureBox1.Image Is Nothing Then
            e.Cancel = True
            Exit Sub
        End If
        picimg = draw.PictureBox1.Image

        ' The height-based scale is tried first. If it leaves the image narrower than the page,
        ' the width-based scale is used instead, so the larger of the two scales always wins.
        scaleFactor = e.PageBounds.Height / picimg.Height
        frx = picimg.Width * scaleFactor
        fry = picimg.Height * scaleFactor

        ' Example: a 850x1100 page with a 400x600 image gives a scale of 1.833 and a width of 733
        ' (< 850). The width-based scale of 2.125 then gives 850x1275.
        If frx < e.PageBounds.Width Then
            scaleFactor = e.PageBounds.Width / picimg.Width
            frx = picimg.Width * scaleFactor
            fry = picimg.Height * scaleFactor
        End If
        ' A margin is negative when the image overflows the page. Example: for 850x1275 on
        ' 850x1100, EMarginY = -175 and fminy = -87.5, which crops equally at top and bottom.
        EMarginX = e.PageBounds.Width - frx
        EMarginY = e.PageBounds.Height - fry

        fminx = EMarginX / 2
        fminy = EMarginY / 2
        e.Graphics.DrawImage(picimg, fminx, fminy, frx, fry)

        ' Each print job is one page.
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Sends a .cwd control-data file to the printer. The version step, using the upper-cased file
    ''' name, must succeed before the full data is sent.
    ''' </summary>
    Public Sub mnuCtlWriteData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCtlWriteData.Click
        '-----
        ' 全コントロール・データを書き込む
        '-----
        Dim FN As String
        Dim FN_STRCT As FNStructType

        On Error GoTo onerr_mnuCtlWriteData_Click

        '-----
        ' CWD-file Open ダイアログ表示
        '-----
        With OpenFileDialog1
            .Title = "Write data"
            .InitialDirectory = FilePath2
            .FileName = "" '入力ファイル名をクリア
            .Filter = "*.cwd|*.cwd"
            If .ShowDialog() = DialogResult.OK Then
                FN = .FileName
                If (FN = "") Then Exit Sub
            Else
                Exit Sub
            End If
        End With
        '-----
        ' ファイル名のパス分割
        '-----
        ParseFileName(FN, FN_STRCT)

        '-----
        ' データ書き込み
        '-----
        StatusStrip1.Items.Add("SENDING!")
        ' Forces the "SENDING!" item and the form to repaint before the write calls that follow,
        ' which run on this thread.
        StatusStrip1.Update()
        Me.Update()

        ' If either step fails, the handler returns early and FilePath2 keeps its previous value.
        If (Not PRINTER_TBLW_Version(UCase$(FN_STRCT.Name))) Then
            MsgBox("Printer not responding")
            StatusStrip1.Items.Clear()
            Exit Sub
        End If
        If (Not PRINTER_TBLW_AllData(FN)) Then
            MsgBox("Printer not responding")
            StatusStrip1.Items.Clear()
            Exit Sub
        End If
        StatusStrip1.Items.Clear()
        ' The data folder is remembered only after both steps succeed.
        FilePath2 = FN_STRCT.path
        Exit Sub

' Any runtime error from the dialog or the write calls clears the status strip, reports a file
' error and closes file number 1.
onerr_mnuCtlWriteData_Click:
        StatusStrip1.Items.Clear()
        MsgBox("FileOpen Error")
        FileClose(1)
        Exit Sub
    End Sub

    Public Sub mnuOptionSetupPSerial_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOptionSetupPSerial.Click
        '----
        ' Printer Setup S/N 変換
        '----
        frmSetupSerialNo.Show()
        frmSetupSerialNo.Activate()
    End Sub

    ''' <summary>
    ''' Rescans the USB printers and reconnects. Unlike the load sequence there is no retry loop,
    ''' and the selection dialog is shown even when only one printer is found.
    ''' </summary>
    Public Sub mnuPortSetting_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPortSetting.Click
        '-----
        ' ポート設定
        '-----
        Dim pPort As String
        ' This local CvPort hides the shared one, so a successful connection is published through
        ' GetCvPort.CvPort instead.
        Dim CvPort As Integer
        Dim pnam As String
        '-----
        ' CX-2用プリンタのチェック
        '-----
        PrinterNum = 0
        For Each pnam In Printing.PrinterSettings.InstalledPrinters
            pPort = GetPortName(pnam)
            If pPort <> "" Then
                If (pPort.IndexOf("USB") >= 0) Then
                    PrinterName(PrinterNum) = pnam
                    PrinterNum = PrinterNum + 1
                End If
            End If
        Next
        If (PrinterNum = 0) Then
            MsgBox("A usable printer is not connected or the power is not on.")
        Else
            ' "ポート設定"フォームを表示
            frmPortSetting.ShowDialog()
            '-----
            ' CX-2用プリンタの待機
            '-----
            pPort = GetPortName(PrinterName(Printeridx))
            '-----
            ' 初期化
            '-----
            CvPort = Cx2Stat.CvInitialize(pPort)
            ' The new handle and port name are stored only when both initialization and
            ' registration succeed, so a failure leaves the previous connection in place.
            If CvPort < 0 Then
                MsgBox("Initialize Error." + vbCrLf + _
                    "Please check the suitability of the printer and the application.")
            Else
                If Cx2Stat.RegisterPrinterName(CvPort, PrinterName(Printeridx)) <= 0 Then
                    MsgBox("Initialize Error(internal)." + vbCrLf + _
                        "Please check the suitability of the printer and the application.")
                Else
                    GetCvPort.CvPort = CvPort
                    PrinterPortName = pPort
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Called once at the end of loading: the user tool menus are shown, while the error log and
    ''' every developer-tool item are hidden, and the developer menu is also disabled.
    ''' </summary>
    Private Sub mnuSetMenuSetting()
        '-----
        ' メニュー表示設定
        '-----
        mnuCtlWriteData.Visible = True
        mnuVersionChk.Visible = True
        mnuPrinterStatus.Visible = True
        mnuROMVersion.Visible = True
        mnuRibbonStatus.Visible = True
        mnuOptionPrintSheetsCounter.Visible = True
        mnuOptionSetupHeadRank.Visible = True
        mnuOptionSetupHeatRank.Visible = True
        mnuOptionSetupColorSensor.Visible = True
        mnuOptionSetupPSerial.Visible = True
        mnuOptionSetupStandbyTime.Visible = True
        mnuOptionMechanismAdjustment.Visible = True
        mnuOptionMotorAdjustment.Visible = True
        mnuOptionErrorLog.Visible = False
        mnuOptionSetupUSBiSerial.Visible = True
        mnuOptionSetupEndKeepMode.Visible = True
        mnuOptionSensorMonitor.Visible = True
        mnuOptionFlashProgram.Visible = True
        mnuDevTool.Enabled = False
        mnuDevTool.Visible = False
        mnuDevToolPanelPosition.Visible = False
        mnuDevToolSetupUSBiSerial.Visible = False
        mnuDevToolDevloperLog.Visible = False
        mnuDevToolSensorMonitor.Visible = False
        mnuDevToolPageCountMonitor.Visible = False
        mnuDevToolSColorSensorAdjust.Visible = False
        mnuDevToolHeadCorrectionSetting.Visible = False


    End Sub

    ''' <summary>
    ''' Close raises FormClosed, which saves the window bounds and the two folders.
    ''' </summary>
    Public Sub mnuFileExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileExit.Click
        '-----
        ' アプリケーション終了
        '-----
        Me.Close()

    End Sub

    ''' <summary>
    ''' Show followed by Activate brings the form to the front even if it is already open; the same
    ''' pattern repeats in the handlers below.
    ''' </summary>
    Public Sub mnuVersionChk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuVersionChk.Click
        '-----
        ' バージョン・チェック
        '-----
        frmChecksum.Show()
        frmChecksum.Activate()
    End Sub

    Public Sub mnuWindowCascade_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWindowCascade.Click
        '-----
        ' カスケード
        '-----
        Me.LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

    End Sub

    Public Sub mnuHelpAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpAbout.Click
        '-----
        ' ヴァージョン情報の表示
        '-----
        frmAbout.Show()
        frmAbout.Activate()
    End Sub

    Public Sub mnuPrinterStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrinterStatus.Click
        '----
        ' Printer Status
        '----
        frmPrinterStatus.Show()
        frmPrinterStatus.Activate()
    End Sub

    Public Sub mnuRibbonStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRibbonStatus.Click
        '----
        ' Ribbon Status
        '----
        frmRibbonStatus.Show()
        frmRibbonStatus.Activate()
    End Sub

    Public Sub mnuROMVersion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuROMVersion.Click
        '----
        ' ROM Version
        '----
        frmROMVersion.Show()
        frmROMVersion.Activate()
    End Sub

    Public Sub mnuOptionPrintSheetsCounter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOptionPrintSheetsCounter.Click
        '----
        ' PrintSheetsCounter
        '----
        frmPrintSheetsCounter.Show()
        frmPrintSheetsCounter.Activate()
    End Sub

    Public Sub mnuOptionSetupHeatRank_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOptionSetupHeatRank.Click
        '----
        ' Printer Setup Heat Rank 選択
        '----
        frmSetupHeatRank.Show()
        frmSetupHeatRank.Activate()
    End Sub

    Public Sub mnuOptionMechanismAdjustment_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOptionMechanismAdjustment.Click
        '----
        ' Mechanism Adjustment Data Clear
        '----
        frmMechanismAdjustment.Show()
        frmMechanismAdjustment.Activate()
    End Sub

    Public Sub mnuOptionSensorMonitor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOptionSensorMonitor.Click
        '----
        ' センサー・モニタ操作
        '----
        frmSensorMonitorC.Show()
        frmSensorMonitorC.Activate()

    End Sub

    ''' <summary>
    ''' Sends a .s firmware file. PRINTER_FWUPD_FLASH_REWRITE must succeed before PRINTER_FW writes
    ''' the file.
    ''' </summary>
    Public Sub mnuOptionFlashProgram_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOptionFlashProgram.Click
        '----
        ' コントロール・プログラム書き込み
        '----
        Dim FN As String
        Dim FN_STRCT As FNStructType

        '----
        ' '（コントロール・データ書き込み'選択
        '----
        With OpenFileDialog1
            .Title = "ROM Data"
            .InitialDirectory = FilePath2
            .FileName = "" '入力ファイル名をクリア
            .Filter = "*.s|*.s"
            If .ShowDialog() = DialogResult.OK Then
                FN = .FileName
                If (FN = "") Then Exit Sub
            Else
                Exit Sub
            End If
        End With
        '-----
        ' ファイル名のパス分割
        '-----
        ParseFileName(FN, FN_STRCT)
        '-----
        ' データ書き込み
        '-----
        StatusStrip1.Items.Add("SENDING!")
        StatusStrip1.Update()
        Me.Update()

        If (PRINTER_FWUPD_FLASH_REWRITE()) Then
            If (Not PRINTER_FW(FN)) Then
                MsgBox("Error!")
            End If
        Else
            MsgBox("Printer not responding")
        End If
        ' Unlike the control-data write, FilePath2 is updated here whether or not the write
        ' succeeded.
        StatusStrip1.Items.Clear()
        FilePath2 = FN_STRCT.path

    End Sub

    Private Sub SensorMonitorWithGraphMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDevToolSensorMonitor.Click
        ' Setting MdiParent to Me opens the form as a child inside this window, as in the handlers
        ' that follow. The handlers above leave MdiParent unset here.
        frmSensorMonitor.MdiParent = Me
        frmSensorMonitor.Show()
        frmSensorMonitor.Activate()
    End Sub

    Private Sub SensorMeasurmentHistoryHToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSensorMeasHist.MdiParent = Me
        frmSensorMeasHist.Show()
        frmSensorMeasHist.Activate()
    End Sub

    Private Sub ColorSensorAdjustmentCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDevToolSColorSensorAdjust.Click
        frmColorSensorAdjustment.MdiParent = Me
        frmColorSensorAdjustment.Show()
        frmColorSensorAdjustment.Activate()
    End Sub

    Private Sub SetupToISerialNOUToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmUseSerialNo.MdiParent = Me
        frmUseSerialNo.Show()
        frmUseSerialNo.Activate()
    End Sub

    Private Sub DevLogEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDevToolDevloperLog.Click
        frmPrinterLog.MdiParent = Me
        frmPrinterLog.Show()
        frmPrinterLog.Activate()
    End Sub

    Private Sub ControlDeviceCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmControlAct.MdiParent = Me
        frmControlAct.Show()
        frmControlAct.Activate()
    End Sub
    Private Sub ErrorLogEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionErrorLog.Click
        frmPrinterLogC.MdiParent = Me
        frmPrinterLogC.Show()
        frmPrinterLogC.Activate()
    End Sub

    ''' <summary>
    ''' Reads PROCESSOR_ARCHITECTURE from the process environment through a late-bound WScript.Shell
    ''' object. A 32-bit process reports "X86" and gets False, which ends the load. A value such as
    ''' "AMD64" returns True.
    ''' </summary>
    Private Function CheckSupportable() As Boolean
        Dim wsh As Object
        Dim proc As String
        wsh = CreateObject("WScript.Shell")
        proc = wsh.Environment("Process").Item("PROCESSOR_ARCHITECTURE")
        ' UCase makes the test ignore the case of the reported architecture.
        If UCase(proc) = "X86" Then
            MsgBox("This application for 64bit version." & vbCrLf & "Please use the 32bit version in this environment.")
            CheckSupportable = False
        Else
            wsh = Nothing
            CheckSupportable = True
        End If
    End Function

    ''' <summary>
    ''' Clears all CWD data only after an OK confirmation; a negative result from PRINTER_MNTR_Clear
    ''' is reported as an error.
    ''' </summary>
    Private Sub ClearCWDDataCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBox("Clear all CWD data. OK?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            If PRINTER_MNTR_Clear() < 0 Then
                MsgBox("Error occurred in clear CWD data.")
            End If
        End If
    End Sub

    Private Sub SetupOfPanelPositionPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSetupPanelPos.MdiParent = Me
        frmSetupPanelPos.Show()
        frmSetupPanelPos.Activate()
    End Sub

    Private Sub MotorAdjustmentMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionMotorAdjustment.Click
        frmMotorAdjustment.MdiParent = Me
        frmMotorAdjustment.Show()
        frmMotorAdjustment.Activate()

    End Sub

    Private Sub PageCountMonitorGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDevToolPageCountMonitor.Click
        frmPageCountMonitor.MdiParent = Me
        frmPageCountMonitor.Show()
        frmPageCountMonitor.Activate()
    End Sub

    Private Sub HeadCorrectionHToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDevToolHeadCorrectionSetting.Click
        frmHeadCorrection.MdiParent = Me
        frmHeadCorrection.Show()
        frmHeadCorrection.Activate()
    End Sub

    Private Sub SetupOfStandbyModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionSetupStandbyTime.Click
        frmSetupStandbyMode.MdiParent = Me
        frmSetupStandbyMode.Show()
        frmSetupStandbyMode.Activate()
    End Sub

    ''' <summary>
    ''' Opens the same panel-position form as SetupOfPanelPositionPToolStripMenuItem_Click, from the
    ''' developer menu.
    ''' </summary>
    Private Sub mnuDevToolPanelPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDevToolPanelPosition.Click
        frmSetupPanelPos.MdiParent = Me
        frmSetupPanelPos.Show()
        frmSetupPanelPos.Activate()
    End Sub

    ''' <summary>
    ''' Opens the same serial-number form as mnuOptionSetupUSBiSerial_Click, from the developer
    ''' menu.
    ''' </summary>
    Private Sub mnuDevToolSetupUSBiSerial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDevToolSetupUSBiSerial.Click
        frmUseSerialNo.MdiParent = Me
        frmUseSerialNo.Show()
        frmUseSerialNo.Activate()
    End Sub

    Private Sub mnuDevToolSetupHeadRank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSetupHeadRank.MdiParent = Me
        frmSetupHeadRank.Show()
        frmSetupHeadRank.Activate()
    End Sub

    Private Sub mnuOptionSetupColorSensor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionSetupColorSensor.Click
        frmColorSensorAdjustmentC.MdiParent = Me
        frmColorSensorAdjustmentC.Show()
        frmColorSensorAdjustmentC.Activate()
    End Sub

    Private Sub mnuOptionSetupEndKeepMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionSetupEndKeepMode.Click
        frmSetupEndKeepMode.MdiParent = Me
        frmSetupEndKeepMode.Show()
        frmSetupEndKeepMode.Activate()
    End Sub

    ''' <summary>
    ''' Opens the same head-rank form as mnuDevToolSetupHeadRank_Click, from the options menu.
    ''' </summary>
    Private Sub mnuOptionSetupHeadRank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionSetupHeadRank.Click
        frmSetupHeadRank.MdiParent = Me
        frmSetupHeadRank.Show()
        frmSetupHeadRank.Activate()
    End Sub

    Private Sub mnuOptionSetupUSBiSerial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptionSetupUSBiSerial.Click
        frmUseSerialNo.MdiParent = Me
        frmUseSerialNo.Show()
        frmUseSerialNo.Activate()
    End Sub

    ''' <summary>
    ''' Opens the CWD setup form as a child window of this one.
    ''' </summary>
    Private Sub SetupOfCWDDataWToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupOfCWDDataWToolStripMenuItem.Click
        frmSetupCWD.MdiParent = Me
        frmSetupCWD.Show()
        frmSetupCWD.Activate()
    End Sub
End Class
