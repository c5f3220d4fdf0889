' Polls a sensor reply string on a UI timer and slices it into fixed-width numeric fields. It
' converts those fields through CX2ConvertAD and shows the results in labels, two rolling charts
' and an optional CSV log. Start enables the timer and resets the stopwatch. Each tick fetches one
' reply and fills the form-level fields in DataSubstitution; DataIndication then formats them and
' feeds GraphAddData, which appends to two DataTables trimmed to the last 100 samples and redraws
' both charts. The log file is opened by the first tick that saves, and it is closed by Stop or by
' closing the form.
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Threading

Partial Friend Class frmSensorMonitor
    Inherits System.Windows.Forms.Form

    Private Const Title As String = "Sensor Monitor"

    ''' <summary>
    ''' Converted readings from the latest reply, filled by DataSubstitution and read by
    ''' DataIndication and CsvFile_Record, so the labels, chart point and log row of one tick
    ''' describe the same sample.
    ''' </summary>
    Private numHeadTmperature As Single
    Private numMediaTmperature As Single
    Private numHeadVoltage As Single
    Private numPaperEnd As Single
    Private numPaperEmpty As Single
    Private numPaperSize As Single
    Private numPaperJam As Single
    Private numPaperNotch As Single
    Private numPaperMark As Single
    Private numRibbonL As Single
    Private numRibbonC As Single
    Private numRibbonR As Single
    ''' <summary>
    ''' Toggled on every successful tick so the LED blinks between two colors while samples keep
    ''' arriving.
    ''' </summary>
    Private ff As Boolean

    ''' <summary>
    ''' Raw color levels from records 14 to 16, kept unconverted; DataSubstitution also derives the
    ''' ratio and the panel code from them.
    ''' </summary>
    Private numColorRedLevel As Single
    Private numColorGreenLevel As Single
    Private numColorBuleLevel As Single
    ''' <summary>
    ''' Panel code of the last sample: "OP ", "BLK", "C", "M", "Y" or "---".
    ''' </summary>
    Private RibonPanel As String
    ''' <summary>
    ''' Largest over smallest color level, or 0 when either of them is zero.
    ''' </summary>
    Private munRibonMaxMin As Single

    ''' <summary>
    ''' Humidity is held as a Byte, so the Single from CalcHumid is rounded to a whole number on
    ''' assignment, and a value outside 0 to 255 raises an overflow.
    ''' </summary>
    Private numHumid As Byte
    Private numHumid_AD As Byte
    Private numMediaTmperature_AD As Byte

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The form makes itself an MDI child of the default frmMain instance and shows that
        ' parent.
        MyBase.New()
        InitializeComponent()
        Me.MdiParent = frmMain
        frmMain.Show()
    End Sub

    Private Sub frmSensorMonitor_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The menu item cannot be used again until FormClosed re-enables it.
        frmMain.mnuOptionSensorMonitor.Enabled = False
        Me.Text = Title
        ' Sampling starts only from cmdStart; this 100 ms interval holds until the trackbar is
        ' moved.
        Timer_Sampling.Interval = 100
        Timer_Sampling.Enabled = False
        numHeadTmperature = 0
        numMediaTmperature = 0
        numHeadVoltage = 0
        numPaperEnd = 0
        numPaperEmpty = 0
        numPaperSize = 0
        numPaperJam = 0
        numPaperNotch = 0
        numPaperMark = 0
        numRibbonL = 0
        numRibbonC = 0
        numRibbonR = 0
        numColorRedLevel = 0
        numColorGreenLevel = 0
        numColorBuleLevel = 0
        numHumid = 0
        ' Columns must exist before any sample is added, because GraphAddData writes by column
        ' name and updateGraph colors the series by name; a second call would add duplicate
        ' columns and throw.
        frmSensorGraph_init()
        DataInitialize("")

        Label_LED.BackColor = Color.DarkGray
        cmdStart.Enabled = True
        cmdStop.Enabled = False

        CheckBox_SaveCSV.Checked = False
        sFilePath = "."
        ' $DATE is kept literally in the default name; path and name are joined with a backslash
        ' by hand here and wherever the full name is rebuilt.
        sFileName = "CX2SenserLog_" & "$DATE" & ".csv"
        TextBox_Filename.Text = sFilePath + "\" + sFileName

        'StopWatch
        sStopWatch = New System.Diagnostics.Stopwatch
    End Sub

    Private Sub cmdStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStart.Click
        cmdStart.Enabled = False
        cmdStop.Enabled = True
        Timer_Sampling.Enabled = True
        ButtonReset.Enabled = True
        CheckBox_SaveCSV.Enabled = False
        cmdStop.Focus()
        ' Clears any "Error" text left by a failed tick; the charts and peaks are kept.
        DataInitialize("")

        ' An empty box keeps the folder, which GetDirectoryName would reject; the log then cannot
        ' open and is switched off. A bare name gives an empty folder, so the log path becomes "\"
        ' plus the name.
        sFileName = System.IO.Path.GetFileName(TextBox_Filename.Text)
        If TextBox_Filename.Text.Trim() <> "" Then sFilePath = System.IO.Path.GetDirectoryName(TextBox_Filename.Text)

        ' The stopwatch restarts at each Start, so LapTime in the log counts seconds from the
        ' latest Start.
        sStopWatch.Reset()
        sStopWatch.Start()
    End Sub

    Private Sub cmdStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStop.Click
        Label_LED.BackColor = Color.DarkGray
        Timer_Sampling.Enabled = False
        cmdStart.Enabled = True
        cmdStop.Enabled = False
        ButtonReset.Enabled = False
        CheckBox_SaveCSV.Enabled = True
        cmdStart.Focus()
        ' Because the log is closed here, the next Start with logging opens the file again and
        ' writes a new header row.
        CloseCsvFile()

        sStopWatch.Stop()
        ' Restores the box to the configured path and name, replacing the name SaveCsvFile showed
        ' after opening the log.
        TextBox_Filename.Text = sFilePath + "\" + sFileName
    End Sub

    Private Sub frmSensorMonitor_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' This stops further ticks once closing starts and closes an open log. The close is never
        ' blocked here.
        Timer_Sampling.Enabled = False
        CloseCsvFile()
    End Sub

    Private Sub Timer_Sampling_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer_Sampling.Tick
        Dim ret As String

        ' The timer is off while the reply is fetched and processed, and it is turned back on only
        ' at the end of a successful pass.
        Timer_Sampling.Enabled = False
        ret = PRINTER_INFO_Sensor()
        ' An empty reply counts as failure: the LED turns solid OrangeRed, the labels show
        ' "Error", and the tick returns with the timer still off. No more samples are taken until
        ' Stop then Start, or until a trackbar move restarts the timer.
        If ret = "" Then
            Label_LED.BackColor = Color.OrangeRed
            DataInitialize("Error")
            Exit Sub
        End If

        ' DataSubstitution must run first, because DataIndication and SaveCsvFile read the fields
        ' it sets.
        DataSubstitution(ret)
        DataIndication()

        If CheckBox_SaveCSV.Checked Then
            SaveCsvFile()
        End If


        If ff Then
            Label_LED.BackColor = Color.OrangeRed
            ff = False
        Else
            Label_LED.BackColor = Color.Chartreuse
            ff = True
        End If
        Timer_Sampling.Enabled = True
    End Sub

    Private Sub DataIndication()
        ' Temperatures and voltages get two decimals and a unit, color levels three digits (7
        ' shows as "007"), and the ratio one decimal.
        labHeadTmperature.Text = VB.Format(numHeadTmperature, "0.00") & " C"
        labMediaTmperature.Text = VB.Format(numMediaTmperature, "0.00") & " C"
        labHeadVoltage.Text = VB.Format(numHeadVoltage, "0.00") & " V"
        labPaperEnd.Text = VB.Format(numPaperEnd, "0.00") & " V"
        labPaperMark.Text = VB.Format(numPaperMark, "0.00") & " V"
        labRibbonC.Text = VB.Format(numRibbonC, "0.00") & " V"
        labRibbonR.Text = VB.Format(numRibbonR, "0.00") & " V"

        labHumid.Text = VB.Format(numHumid, "0") & " %"

        labColorRedLevel.Text = Format(numColorRedLevel, "000")
        labColorGreenLevel.Text = Format(numColorGreenLevel, "000")
        labColorBuleLevel.Text = Format(numColorBuleLevel, "000")
        labRibonMaxMin.Text = Format(munRibonMaxMin, "00.0")

        labRibonPanel.Text = RibonPanel

        GraphAddData(numColorRedLevel, numColorGreenLevel, numColorBuleLevel, munRibonMaxMin)
    End Sub

    ''' <summary>
    ''' Writes the same text to every value label: empty on load, start and reset, and "Error" after
    ''' a failed read. Peak labels are left alone.
    ''' </summary>
    Private Sub DataInitialize(ByRef str As String)
        labHeadTmperature.Text = str
        labMediaTmperature.Text = str
        labHeadVoltage.Text = str
        labPaperEnd.Text = str
        labPaperMark.Text = str
        labRibbonC.Text = str
        labRibbonR.Text = str

        labHumid.Text = str

        labColorRedLevel.Text = str
        labColorGreenLevel.Text = str
        labColorBuleLevel.Text = str
        labRibonMaxMin.Text = str

        labRibonPanel.Text = str
    End Sub

    ''' <summary>
    ''' The reply is read as fixed-width records of 9 characters. For record n, the 3-character
    ''' value starts at 1-based position n*9-4, so record 1 is at 5, record 3 at 23 and record 14 at
    ''' 122. Val turns non-numeric text into 0.
    ''' </summary>
    Private Sub DataSubstitution(ByRef SInfo As String)
        Dim RipponMaxLevel As Integer
        Dim RipponMinLevel As Integer
        Dim RipponColor As String

        numHeadTmperature = ExtractionTMP(SInfo, 1)
        numMediaTmperature = ExtractionTMP(SInfo, 2)
        numPaperMark = ExtractionVD33(SInfo, 3)
        numRibbonL = ExtractionVD50(SInfo, 4)
        numRibbonC = ExtractionVD50(SInfo, 5)
        numRibbonR = ExtractionVD50(SInfo, 6)
        numPaperSize = ExtractionVD50(SInfo, 7)
        numPaperNotch = ExtractionVD50(SInfo, 8)
        numPaperJam = ExtractionVD50(SInfo, 9)
        numPaperEnd = ExtractionVD50(SInfo, 10)
        numPaperEmpty = ExtractionVD50(SInfo, 11)
        numHeadVoltage = ExtractionHVD(SInfo, 12)

        numHumid = CalcHumid(SInfo)

        numColorRedLevel = ExtractionNomal(SInfo, 14)
        numColorGreenLevel = ExtractionNomal(SInfo, 15)
        numColorBuleLevel = ExtractionNomal(SInfo, 16)

        ' The minimum search uses <=, so on a tie the later color wins: equal red and blue levels
        ' give BUL. Both bounds are Integer, so fractional levels are rounded.
        RipponMaxLevel = 0
        RipponMinLevel = 9999
        RipponColor = ""
        RibonPanel = "---"

        If numColorRedLevel <= RipponMinLevel Then
            RipponMinLevel = numColorRedLevel
            RipponColor = ("RED")
        End If

        If numColorGreenLevel <= RipponMinLevel Then
            RipponMinLevel = numColorGreenLevel
            RipponColor = ("GRE")
        End If

        If numColorBuleLevel <= RipponMinLevel Then
            RipponMinLevel = numColorBuleLevel
            RipponColor = ("BUL")
        End If


        If numColorRedLevel >= RipponMaxLevel Then
            RipponMaxLevel = numColorRedLevel
        End If

        If numColorGreenLevel >= RipponMaxLevel Then
            RipponMaxLevel = numColorGreenLevel
        End If

        If numColorBuleLevel >= RipponMaxLevel Then
            RipponMaxLevel = numColorBuleLevel
        End If


        ' Example: R=120, G=30, B=100 gives min 30 (GRE), max 120 and ratio 4.0. If either bound
        ' is 0, the ratio is stored as 0 instead of dividing.
        If Not (RipponMaxLevel = 0) And Not (RipponMinLevel = 0) Then
            munRibonMaxMin = RipponMaxLevel / RipponMinLevel
        Else
            munRibonMaxMin = 0
        End If

        ' All three levels at 70 or more give "OP ", and all at 10 or less give "BLK". Otherwise,
        ' a max/min of at least 3 names the complement of the weakest color (red weakest gives C,
        ' green M, blue Y), and anything else keeps "---".
        If numColorRedLevel >= 70 And numColorGreenLevel >= 70 And numColorBuleLevel >= 70 Then
            RibonPanel = "OP "
        ElseIf numColorRedLevel <= 10 And numColorGreenLevel <= 10 And numColorBuleLevel <= 10 Then
            RibonPanel = "BLK"
        Else
            ' Here a zero minimum is not excluded. With R=0, G=50, B=80, the Integer operands
            ' divide to a Double infinity, which passes the test and gives "C" while
            ' munRibonMaxMin stays 0.
            If (RipponMaxLevel / RipponMinLevel) >= 3 Then
                If RipponColor = "RED" Then
                    RibonPanel = ("C")
                ElseIf RipponColor = "GRE" Then
                    RibonPanel = ("M")
                ElseIf RipponColor = "BUL" Then
                    RibonPanel = ("Y")
                ElseIf RipponColor = "" Then
                    RibonPanel = ("---")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Extraction helpers all take the same slice, 3 characters at n*9-4, and differ only in
    ''' the CX2ConvertAD routine applied to it.
    ''' </summary>
    Private Function ExtractionVD33(ByRef SInfo As String, ByRef n As Short) As Single
        Return CX2ConvertAD.ConvVoltage33(Val(VB.Mid(SInfo, n * 9 - 4, 3)))
    End Function

    Private Function ExtractionVD50(ByRef SInfo As String, ByRef n As Short) As Single
        Return CX2ConvertAD.ConvVoltage50(Val(VB.Mid(SInfo, n * 9 - 4, 3)))
    End Function

    Private Function ExtractionHVD(ByRef SInfo As String, ByRef n As Short) As Single
        ' Unlike the other helpers, the head voltage slice is passed on as text, without Val.
        Return CX2ConvertAD.ConvHeadVoltageCV(VB.Mid(SInfo, n * 9 - 4, 3))
    End Function

    Private Function ExtractionTMP(ByRef SInfo As String, ByRef n As Short) As Single
        Return CX2ConvertAD.ConvTemperature(Val(VB.Mid(SInfo, n * 9 - 4, 3)))
    End Function

    Private Function CalcHumid(ByRef SInfo As String) As Single
        ' Humidity combines two slices: position 113, which is record 13, and position 5, the raw
        ' text of record 1 rather than the converted head temperature.
        Return CX2ConvertAD.ConvHumidity(Val(VB.Mid(SInfo, 113, 3)), Val(VB.Mid(SInfo, 5, 3)))
    End Function

    Private Function ExtractionNomal(ByRef SInfo As String, ByRef n As Short) As Single
        ' Color levels are returned as read, with no conversion.
        Return CSng(Val(VB.Mid(SInfo, n * 9 - 4, 3)))
    End Function

    ''' <summary>
    ''' Number of samples kept in each chart table; older rows are trimmed in GraphAddData.
    ''' </summary>
    Private Const NumOfGraphData As Integer = 100

    Private Sub frmSensorGraph_init()
        stDt.Columns.Add(" ")
        stDt.Columns.Add("R")
        stDt.Columns.Add("G")
        stDt.Columns.Add("B")

        stDtRatio.Columns.Add(" ")
        stDtRatio.Columns.Add("M")
    End Sub

    ''' <summary>
    ''' R, G and B levels keyed by the sample index in column " ", while stDtRatio holds the max/min
    ''' ratio under the same index; updateGraph binds each table to its chart.
    ''' </summary>
    Public stDt As New DataTable
    Public stRow As DataRow
    Public stDtRatio As New DataTable
    Public stRowRatio As DataRow
    ''' <summary>
    ''' Sample counter used as the X value. Reset clears the tables but not this counter, so X
    ''' continues from where it was.
    ''' </summary>
    Public stDataCount As Integer = 0
    ''' <summary>
    ''' Highest values since the form loaded or since the last Reset; because they start at 0, a
    ''' peak label is first filled by the first positive value.
    ''' </summary>
    Public stPeakR As Single = 0
    Public stPeakG As Single = 0
    Public stPeakB As Single = 0
    Public stPeakMaxMin As Single = 0

    Public sFilePath As String
    Public sFileName As String

    Private sLogFile As New CSVFileIO
    ''' <summary>
    ''' True from the first saving tick until CloseCsvFile, so the header is written once per
    ''' opening and the file is not closed twice.
    ''' </summary>
    Private sbLogFileOpned As Boolean = False

    Private sPageCounter As Integer
    Private sStopWatch As System.Diagnostics.Stopwatch

    ''' <summary>
    ''' Returns the counter after its increment, which is the number of samples added since the form
    ''' loaded.
    ''' </summary>
    Public Function GraphAddData(ByRef valR As Single, ByRef valG As Single, ByRef valB As Single, ByRef valMaxMin As Single) As Integer
        stRow = stDt.NewRow
        stRow(" ") = stDataCount
        stRow("R") = valR
        stRow("G") = valG
        stRow("B") = valB
        stDt.Rows.Add(stRow)
        If valR > stPeakR Then
            stPeakR = valR
            LabelPeakR.Text = stPeakR.ToString
        End If
        If valG > stPeakG Then
            stPeakG = valG
            LabelPeakG.Text = stPeakG.ToString
        End If
        If valB > stPeakB Then
            stPeakB = valB
            LabelPeakB.Text = stPeakB.ToString
        End If

        stRow = stDtRatio.NewRow
        stRow(" ") = stDataCount
        stRow("M") = valMaxMin
        stDtRatio.Rows.Add(stRow)
        ' A ratio of 0 means a color level was zero; it is still charted but never taken as a
        ' peak.
        If (valMaxMin > 0) Then
            If (valMaxMin > stPeakMaxMin) Then
                stPeakMaxMin = valMaxMin
                LabelPeakMinMax.Text = Format(stPeakMaxMin, "0.000")

            End If
        End If
        stDataCount += 1


        ' Both tables gain one row per sample, so the same oldest rows are removed from each to
        ' keep their X values paired. AcceptChanges then drops the deleted rows.
        If stDt.Rows.Count > NumOfGraphData Then
            ' With one row added per call, 101 rows give i from 0 to 0, so only the oldest row is
            ' deleted.
            For i As Integer = 0 To stDt.Rows.Count - NumOfGraphData - 1
                stDt.Rows(i).Delete()
                stDtRatio.Rows(i).Delete()
            Next
            stDt.AcceptChanges()
            stDtRatio.AcceptChanges()
        End If

        updateGraph()

        Return stDataCount
    End Function

    ''' <summary>
    ''' Both charts are rebuilt on every sample and on Reset: series are cleared, and one line
    ''' series is created per column after the first, using column " " as X. Fixed Y ranges of 0 to
    ''' 300 for colors and 0 to 30 for the ratio leave larger values outside the axis.
    ''' </summary>
    Private Sub updateGraph()
        With ChartSensorVal
            .Series.Clear()
            .DataSource = stDt


            With .ChartAreas(0).AxisY
                .Maximum = 300
                .Minimum = 0
                .Interval = 50
                .MajorGrid.Interval = 50
                .LabelStyle.Interval = 50
            End With

            For n As Integer = 1 To stDt.Columns.Count - 1
                Dim sWork As String
                sWork = stDt.Columns(n).ColumnName
                .Series.Add(sWork)   ' This statement create new series
                .Series(sWork).ChartType = DataVisualization.Charting.SeriesChartType.Line
                .Series(sWork).XValueMember = stDt.Columns(0).ColumnName
                .Series(sWork).YValueMembers = sWork
            Next
            ' Colors are set by series name, so this depends on frmSensorGraph_init having created
            ' the R, G and B columns.
            .Series("R").Color = Color.Red
            .Series("G").Color = Color.Green
            .Series("B").Color = Color.Blue

            With .ChartAreas(0).AxisX.ScaleView
                ' A view 100 X units wide matches NumOfGraphData.
                .Size = 100
            End With
        End With

        With ChartMinMax
            .Series.Clear()
            .DataSource = stDtRatio

            With .ChartAreas(0).AxisY
                .Maximum = 30
                .Minimum = 0
                .Interval = 5
                .MajorGrid.Interval = 5
                .LabelStyle.Interval = 10
                .LabelStyle.Format = "#0.0"
            End With

            For n As Integer = 1 To stDtRatio.Columns.Count - 1
                Dim sWork As String
                sWork = stDtRatio.Columns(n).ColumnName
                .Series.Add(sWork)   ' This statement create new series
                .Series(sWork).ChartType = DataVisualization.Charting.SeriesChartType.Line
                .Series(sWork).XValueMember = stDtRatio.Columns(0).ColumnName
                .Series(sWork).YValueMembers = sWork
            Next
            .Series("M").Color = Color.Black

            With .ChartAreas(0).AxisX.ScaleView
                .Size = 100
            End With
        End With
    End Sub

    Private Sub TrackBarSamplingHz_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarSamplingHz.Scroll
        Dim val As Integer

        ' The trackbar range 1 to 20 maps to 50 to 1000 ms. The timer is restarted with the new
        ' interval while sampling runs, which is when Start is disabled; otherwise the interval is
        ' stored for the next Start.
        val = TrackBarSamplingHz.Value * 50
        TextBoxSamplingRate.Text = val.ToString & "ms"
        ' Restarting here also revives a timer left off by a failed tick.
        If Not cmdStart.Enabled Then
            Timer_Sampling.Stop()
            Timer_Sampling.Interval = val
            Timer_Sampling.Start()
        Else
            Timer_Sampling.Interval = val
        End If
    End Sub

    ''' <summary>
    ''' This button is enabled only while sampling runs. The counter and current readings are kept;
    ''' only the tables, peaks and labels are cleared.
    ''' </summary>
    Private Sub ButtonReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        stDt.Clear()
        stDtRatio.Clear()
        stPeakR = 0
        stPeakG = 0
        stPeakB = 0
        stPeakMaxMin = 0

        LabelPeakR.Text = ""
        LabelPeakG.Text = ""
        LabelPeakB.Text = ""
        LabelPeakMinMax.Text = ""

        updateGraph()
        DataInitialize("")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Runs page setup, then preview, then Print(True), which shows the print dialog before
        ' printing.
        ChartSensorVal.Printing.PageSetup()
        ChartSensorVal.Printing.PrintPreview()
        ChartSensorVal.Printing.Print(True)
    End Sub

    Private Sub Button_FileDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_FileDialog.Click
        Dim dlg As New System.Windows.Forms.SaveFileDialog
        Try
            ' SaveDialogの見た目を指定する
            ' 初期表示するフォルダを指定する
            ' "C:\"や"C:\Program Files"などの文字列を指定する
            dlg.InitialDirectory = sFilePath
            ' はじめのファイル名を指定する
            ' はじめに「ファイル名」で表示される文字列を指定する
            dlg.FileName = sFileName
            ' [ファイルの種類]に表示される選択肢を指定する
            dlg.Filter = _
                "CSVファイル (*.csv)|*.csv|すべてのファイル (*.*)|*.*"
            ' [ファイルの種類]ではじめに選択されるものを指定する
            dlg.Title = _
                "Save File Name"
            dlg.FilterIndex = 1

            ' ダイアログボックスを表示する
            If dlg.ShowDialog() = DialogResult.OK Then
                ' OKボタンがクリックされたとき
                ' 選択されたファイル名を表示する
                sFileName = Mid(dlg.FileName, 2 + dlg.FileName.LastIndexOf("\"), dlg.FileName.Length)
                ' The split uses the last backslash. For "C:\logs\a.csv", LastIndexOf is 7, so the
                ' name is taken from position 9 ("a.csv") and the path is the first 7 characters
                ' ("C:\logs").
                sFilePath = Mid(dlg.FileName, 1, dlg.FileName.LastIndexOf("\"))

                TextBox_Filename.Text = sFilePath + "\" + sFileName
            End If
        Catch ex As Exception
            ' Any exception is reported in a message box, and the dialog is disposed in every
            ' case.
            MessageBox.Show("[Error Message]" + vbCrLf + ex.Message, _
                "Error", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Error, _
                MessageBoxDefaultButton.Button1)
        Finally
            dlg.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' The file is opened on the first saving tick, so a name changed while stopped takes effect at
    ''' the next Start. A failed Open clears the checkbox, and since the box is disabled during
    ''' sampling, logging stays off for the rest of the run without a message.
    ''' </summary>
    Private Sub SaveCsvFile()
        If sbLogFileOpned = False Then
            sLogFile.Filename = sFilePath + "\" + sFileName
            If sLogFile.Open = False Then
                CheckBox_SaveCSV.Checked = False
                Exit Sub
            End If

            ' The box then shows the file name as held by the log object.
            TextBox_Filename.Text = sLogFile.Filename

            sLogFile.WriteOneLine(CsvFile_Header)
            sbLogFileOpned = True
        End If

        sPageCounter = Module2.PRINTER_GetPageCount()

        sLogFile.WriteOneLine(CsvFile_Record)

    End Sub

    ''' <summary>
    ''' Does nothing when no file is open, so Stop and FormClosing can both call it.
    ''' </summary>
    Private Sub CloseCsvFile()
        If sbLogFileOpned = True Then
            sLogFile.Close()
            sbLogFileOpned = False
        End If
    End Sub
    Private Function CsvFile_Header() As String
        Dim s As String

        ' 18 column names, each followed by a comma, so the header ends with an empty field;
        ' CsvFile_Record must keep the same order and count.
        s = "LapTime," + "Page," + "PaperEnd," + "PCMark," + _
            "HeadTemp," + "MediaTemp," + "HeadVoltage," + "Humidity," + _
            "Ribon-C," + "Ribon-R," + "Ribon-Panel," + _
            "Color-R," + "Color-G," + "Color-B," + _
            "Color-R(Max)," + "Color-G(Max)," + "Color-B(Max)," + "Max/Min," + _
            ""

        Return s
    End Function

    Private Function CsvFile_Record() As String
        Dim s As String
        Dim sec As Double
        ' Seconds since Start with three decimals: 12345 ms gives "12.345".
        sec = sStopWatch.ElapsedMilliseconds / 1000
        ' Values formatted with InvariantCulture always use a period as the decimal separator.
        ' Humidity is a Byte, so F2 prints whole numbers such as "45.00".
        s = _
        sec.ToString("F3", Globalization.CultureInfo.InvariantCulture) + "," + sPageCounter.ToString + "," + numPaperEnd.ToString("F2", Globalization.CultureInfo.InvariantCulture) + "," + numPaperMark.ToString("F2", Globalization.CultureInfo.InvariantCulture) + "," + _
        numHeadTmperature.ToString("F2", Globalization.CultureInfo.InvariantCulture) + "," + numMediaTmperature.ToString("F2", Globalization.CultureInfo.InvariantCulture) + "," + numHeadVoltage.ToString("F2", Globalization.CultureInfo.InvariantCulture) + "," + numHumid.ToString("F2", Globalization.CultureInfo.InvariantCulture) + "," + _
        numRibbonC.ToString("F2", Globalization.CultureInfo.InvariantCulture) + "," + numRibbonR.ToString("F2", Globalization.CultureInfo.InvariantCulture) + "," + RibonPanel + "," + _
        numColorRedLevel.ToString + "," + numColorGreenLevel.ToString + "," + numColorBuleLevel.ToString("F2", Globalization.CultureInfo.InvariantCulture) + "," + _
        stPeakR.ToString + "," + stPeakG.ToString + "," + stPeakB.ToString + "," + munRibonMaxMin.ToString(Globalization.CultureInfo.InvariantCulture) + "," + _
        ""
        Return s
    End Function


    Private Sub CheckBox_SaveCSV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_SaveCSV.CheckedChanged
        ' The path box is editable only while logging is requested.
        TextBox_Filename.Enabled = CheckBox_SaveCSV.Checked
    End Sub


    Private Sub frmSensorMonitor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Re-enables the menu item that Load disabled.
        frmMain.mnuOptionSensorMonitor.Enabled = True
    End Sub
End Class
