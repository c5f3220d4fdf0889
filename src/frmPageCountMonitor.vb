''' <summary>
''' Samples a set of page and media counters on a timer, shows them on the form and can log each
''' sample to a CSV file. Start takes a baseline reading into sFirstRec, takes the log path from the
''' text box and restarts the stopwatch. Each Timer_Monitor tick then reads a fresh PageInfoRec,
''' updates the labels and, when saving is checked, appends a row. The log file is opened and given
''' its header on the first saved tick, and Stop closes it, so each Start-to-Stop run that saves
''' gets its own header. The stopwatch supplies the lap time and the baseline supplies the
''' difference columns.
''' </summary>
Public Class frmPageCountMonitor
    '------------------------------------------------------------------------------------------------------------------------------
    'Members
    '------------------------------------------------------------------------------------------------------------------------------
    Private sMonStopWatch As System.Diagnostics.Stopwatch
    ''' <summary>
    ''' Reading taken at Start; every CSV row subtracts its counters from this one to fill the Diff
    ''' columns.
    ''' </summary>
    Private sFirstRec As PageInfoRec
    Private sLogFile As CSVFileIO = New CSVFileIO
    ''' <summary>
    ''' True from the first successful open in SaveCsvFile until CloseCsvFile, so the header is
    ''' written once per open file and Close is only called on an opened file.
    ''' </summary>
    Private sbLogFileOpned As Boolean = False

    '------------------------------------------------------------------------------------------------------------------------------
    'Public Properties
    '------------------------------------------------------------------------------------------------------------------------------
    Public sFilePath As String
    ''' <summary>
    ''' Together with sFilePath this holds the log location; the two are joined with a backslash
    ''' wherever a full path is needed.
    ''' </summary>
    Public sFileName As String

    '------------------------------------------------------------------------------------------------------------------------------
    'Form Handlers
    '------------------------------------------------------------------------------------------------------------------------------
    Private Sub frmPageCountMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CheckBox_SaveCSV.Checked = False
        Me.sFilePath = "."
        ' The default name is used as typed; once the file opens, the text box shows whatever name
        ' sLogFile reports.
        Me.sFileName = "CX2PageLog_$DATE.csv"
        Me.TextBox_Filename.Text = Me.sFilePath & "\" & Me.sFileName
        '--- Create StopWatch Class ---
        Me.sMonStopWatch = New Stopwatch
    End Sub

    Private Sub Button_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Start.Click
        Me.Button_Start.Enabled = False
        Me.Button_Stop.Enabled = True
        Me.CheckBox_SaveCSV.Enabled = False
        ' Enabling the timer before the baseline read works because Tick runs on the UI thread, so
        ' the first tick cannot fire until this handler returns and sFirstRec is set.
        Me.Timer_Monitor.Enabled = True
        Me.Button_Stop.Focus()

        '--- Read start Count ---
        Me.ReadCounterInfo(sFirstRec)

        '--- Setup Filename ---
        Me.sFileName = System.IO.Path.GetFileName(Me.TextBox_Filename.Text)
        ' Re-splitting the text box path picks up names typed by hand since the last dialog; the
        ' default ".\CX2PageLog_$DATE.csv" gives path "." and that file name.
        Me.sFilePath = System.IO.Path.GetDirectoryName(Me.TextBox_Filename.Text)

        '--- Start Timer ---
        Me.sMonStopWatch.Reset()
        ' The baseline was read before this reset, so its m_elapseMsec still holds the previous
        ' run's time; only its counters are used later.
        Me.sMonStopWatch.Start()
    End Sub

    Private Sub Button_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Stop.Click
        Me.Label_LED.BackColor = Color.DarkGray
        Me.Timer_Monitor.Enabled = False
        Me.Button_Start.Enabled = True
        Me.Button_Stop.Enabled = False
        ' The save option can only change while stopped, so the user cannot switch it mid-run.
        Me.CheckBox_SaveCSV.Enabled = True
        Me.Button_Start.Focus()

        '--- Close CSVFile ---
        Me.CloseCsvFile()

        '--- Stop Timer ---
        Me.sMonStopWatch.Stop()

        ' Restores the path and name taken at Start, replacing the name SaveCsvFile showed after
        ' opening the file.
        Me.TextBox_Filename.Text = Me.sFilePath & "\" & Me.sFileName
    End Sub

    Private Sub Timer_Monitor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Monitor.Tick
        '--- Monitor Counter ---
        Dim rec As PageInfoRec
        Me.Label_LED.BackColor = Color.Chartreuse
        ' Each sample lights the LED, and Timer_LED grays it again after its own interval, giving
        ' one short blink per tick.
        Me.Timer_LED.Enabled = True
        Me.ReadCounterInfo(rec)

        Me.Label_Status.Text = CX2Protocol.Convert_APIStatusToStr(rec.m_status)
        Me.Label_PageL.Text = rec.m_pageL.ToString
        Me.Label_PageA.Text = rec.m_pageA.ToString
        Me.Label_PageB.Text = rec.m_pageB.ToString
        Me.Label_PageP.Text = rec.m_pageP.ToString
        Me.Label_PageM.Text = rec.m_pageM.ToString
        Me.Label_MediaFull.Text = rec.m_media.ToString
        Me.Label_MediaHalf.Text = rec.m_mediaH.ToString

        '--- Save CSV ---
        If Me.CheckBox_SaveCSV.Checked = True Then
            '--- Save CSV ---
            Me.SaveCsvFile(rec)
        End If
    End Sub

    Private Sub Timer_LED_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_LED.Tick
        Me.Label_LED.BackColor = Color.DarkGray
        Me.Timer_LED.Enabled = False
    End Sub


    '------------------------------------------------------------------------------------------------------------------------------
    'Counter
    '------------------------------------------------------------------------------------------------------------------------------
    Private Sub ReadCounterInfo(ByRef rec As PageInfoRec)
        ' Fills every field of the caller's record by reference; both Start and each tick use it,
        ' so a field added here becomes available to the labels and the CSV writer.
        rec.m_elapseMsec = Me.sMonStopWatch.ElapsedMilliseconds
        rec.m_pageL = Cx2Stat.GetCounterL(GetCvPort.CvPort)
        rec.m_pageA = Cx2Stat.GetCounterA(GetCvPort.CvPort)
        rec.m_pageB = Cx2Stat.GetCounterB(GetCvPort.CvPort)
        rec.m_pageP = Cx2Stat.GetCounterP(GetCvPort.CvPort)
        rec.m_pageM = Cx2Stat.GetCounterM(GetCvPort.CvPort)
        rec.m_media = Cx2Stat.GetMediaCounter(GetCvPort.CvPort)
        rec.m_mediaH = Cx2Stat.GetMediaCounterH(GetCvPort.CvPort)
        rec.m_freeBuffCnt = Cx2Stat.GetFreeBuffer(GetCvPort.CvPort)
        rec.m_status = Cx2Stat.GetStatus(GetCvPort.CvPort)
    End Sub


    '------------------------------------------------------------------------------------------------------------------------------
    'Save CSV
    '------------------------------------------------------------------------------------------------------------------------------
    Private Sub SaveCsvFile(ByRef rec As PageInfoRec)
        '--- Open CsV File and write header ---
        If sbLogFileOpned = False Then
            ' Opening waits until the first tick that saves, and it uses the path fixed at Start.
            sLogFile.Filename = Me.sFilePath & "\" & Me.sFileName
            If sLogFile.Open = False Then
                ' On failure the box is unchecked, so later ticks skip saving, and CheckedChanged
                ' disables the filename box; this tick's record is not written.
                Me.CheckBox_SaveCSV.Checked = False
                Exit Sub
            Else
                Me.TextBox_Filename.Text = sLogFile.Filename
            End If
            '--- Write Header ---
            sLogFile.WriteOneLine(Me.CsvFile_Header)
            ' Set only after the header is written, so a failed open leaves the flag false and the
            ' next checked run tries again.
            sbLogFileOpned = True
        End If

        '--- Write Data ---
        sLogFile.WriteOneLine(Me.CsvFile_Record(rec))
    End Sub

    Private Sub CloseCsvFile()
        If Me.sbLogFileOpned = True Then
            ' Closing here means the next Start with saving opens the file again and writes a new
            ' header.
            sLogFile.Close()
            Me.sbLogFileOpned = False
        End If
    End Sub

    Private Function CsvFile_Header() As String
        Dim oneDataStr As String
        ' Seventeen columns, each followed by a comma including the last, which leaves an empty
        ' trailing column; the order must match CsvFile_Record field by field.
        oneDataStr = "LapTime[msec]" & "," & _
                     "Status" & "," & _
                     "PageL" & "," & _
                     "PageA" & "," & _
                     "PageB" & "," & _
                     "PageP" & "," & _
                     "PageM" & "," & _
                     "Media" & "," & _
                     "MediaHalf" & "," & _
                     "FreeBuff" & "," & _
                     "Diff-PageL" & "," & _
                     "Diff-PageA" & "," & _
                     "Diff-PageB" & "," & _
                     "Diff-PageP" & "," & _
                     "Diff-PageM" & "," & _
                     "Diff-Media" & "," & _
                     "Diff-MediaHalf" & ","

        Return oneDataStr
    End Function

    Private Function CsvFile_Record(ByRef rec As PageInfoRec) As String
        Dim oneDataStr As String
        ' Diff columns count from the Start baseline: PageL 120 at Start and 135 now writes 15.
        oneDataStr = rec.m_elapseMsec.ToString & "," & _
                     CX2Protocol.Convert_APIStatusToStr(rec.m_status) & "," & _
                     rec.m_pageL.ToString & "," & _
                     rec.m_pageA.ToString & "," & _
                     rec.m_pageB.ToString & "," & _
                     rec.m_pageP.ToString & "," & _
                     rec.m_pageM.ToString & "," & _
                     rec.m_media.ToString & "," & _
                     rec.m_mediaH.ToString & "," & _
                     rec.m_freeBuffCnt.ToString & "," & _
                     (rec.m_pageL - sFirstRec.m_pageL).ToString & "," & _
                     (rec.m_pageA - sFirstRec.m_pageA).ToString & "," & _
                     (rec.m_pageB - sFirstRec.m_pageB).ToString & "," & _
                     (rec.m_pageP - sFirstRec.m_pageP).ToString & "," & _
                     (rec.m_pageM - sFirstRec.m_pageM).ToString & "," & _
                     (rec.m_media - sFirstRec.m_media).ToString & "," & _
                     (rec.m_mediaH - sFirstRec.m_mediaH).ToString & ","

        Return oneDataStr
    End Function

    '------------------------------------------------------------------------------------------------------------------------------
    'Misc Action
    '------------------------------------------------------------------------------------------------------------------------------
    Private Sub CheckBox_SaveCSV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_SaveCSV.CheckedChanged
        ' The filename box is editable only while saving is checked, and it also greys out when
        ' SaveCsvFile unchecks the box after a failed open.
        Me.TextBox_Filename.Enabled = Me.CheckBox_SaveCSV.Checked
    End Sub

    Private Sub TrackBar_SamplingHz_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar_SamplingHz.Scroll
        Dim interval As Integer
        ' Each track bar step is 50 ms, so a value of 4 gives a 200 ms sampling interval.
        interval = Me.TrackBar_SamplingHz.Value * 50
        Me.TextBox_SamplingRate.Text = interval.ToString & "ms"

        ' An enabled Start button means monitoring is stopped. In that case the interval is only
        ' stored, and the next Start runs at it.
        If Me.Button_Start.Enabled = True Then
            Me.Timer_Monitor.Interval = interval
            Exit Sub
        Else
            ' Monitor で利用中の場合...
            Me.Timer_Monitor.Stop()
            ' Stopping and starting again applies the new interval to the running timer.
            Me.Timer_Monitor.Interval = interval
            Me.Timer_Monitor.Start()
        End If
    End Sub

    Private Sub Button_FileDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_FileDialog.Click
        Dim dlg1 As New SaveFileDialog()

        Try
            '--- Initialize Directory and filename ---
            dlg1.InitialDirectory = Me.sFilePath
            ' The dialog opens on the current log location, so repeated use starts from the last
            ' choice.
            dlg1.FileName = Me.sFileName

            '--- Setup Dialog ---
            dlg1.Filter = "CSVファイル (*.csv)|*.csv|すべてのファイル (*.*)|*.*"
            dlg1.Title = "Save File Name"
            dlg1.FilterIndex = 1

            If dlg1.ShowDialog() = DialogResult.OK Then
                '--- Save filename ---
                Me.sFileName = Mid(dlg1.FileName, 2 + dlg1.FileName.LastIndexOf("\"), dlg1.FileName.Length)
                Me.sFilePath = Mid(dlg1.FileName, 1, dlg1.FileName.LastIndexOf("\"))
                Me.TextBox_Filename.Text = Me.sFilePath & "\" & Me.sFileName
            End If

        Catch excpt As Exception
            System.Windows.Forms.MessageBox.Show("[Error Message]" & vbCrLf & _
                                                 excpt.Message, _
                                                 "Error", _
                                                 Windows.Forms.MessageBoxButtons.OK, _
                                                 System.Windows.Forms.MessageBoxIcon.Error, _
                                                 System.Windows.Forms.MessageBoxDefaultButton.Button1)
        Finally
            ' Dispose runs whether the dialog returns OK, is cancelled or throws.
            dlg1.Dispose()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Runs apart from monitoring and changes none of the form's fields.
        PRINTER_MNTW_InitShipping()
    End Sub

End Class
