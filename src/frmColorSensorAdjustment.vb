''' <summary>
''' Runs two printer colour-sensor procedures from one form and shows their results in labels. An
''' adjustment starts with a command, then Timer_PolColorSensResult calls GetAdjustResult on each
''' tick until the printer stops reporting status 2, the poll times out, or a read fails; the Get
''' Adjust Status button reads the same values once without polling. The ribbon status read runs
''' only through Timer_ColorRibonStatusResult, which starts at a 1 ms interval and slows to 100 ms
''' once the printer reports status 2. Both polls share the sPollCount counter, which each start
''' button resets to zero. Each poll switches its timer off at the start of a tick and turns it back
''' on only when another read is wanted.
''' </summary>
Public Class frmColorSensorAdjustment

    ''' <summary>
    ''' Length of the null-filled response string handed to each read call together with its size.
    ''' </summary>
    Private Const BUFFER_SIZE As Integer = 256
    Private Const BEGIN_STR As String = ""
    ''' <summary>
    ''' Shown in value labels when a read fails or times out, unlike BEGIN_STR, which blanks them
    ''' while a run is under way.
    ''' </summary>
    Private Const ERROR_STR As String = "---"
    ''' <summary>
    ''' Poll counter used by both the adjust poll and the ribbon poll; each start button resets it
    ''' to 0, and a poll ends as Timeout once it passes 30.
    ''' </summary>
    Private sPollCount As Integer

    Private Sub Button_AdjColorSens_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_AdjColorSens.Click

        ' Disabled so a second adjustment cannot be started while this one is polled; the failure
        ' path below and every ending path of the poll turn it back on.
        Button_AdjColorSens.Enabled = False

        Label_AdjColorSensStatus.Text = BEGIN_STR
        Label_AdjColorSensStatus.Text = BEGIN_STR
        Label_AdjColorSensGate.Text = BEGIN_STR
        Label_RawR.Text = BEGIN_STR
        Label_RawG.Text = BEGIN_STR
        Label_RawB.Text = BEGIN_STR
        Label_AjdR.Text = BEGIN_STR
        Label_AjdG.Text = BEGIN_STR
        Label_AjdB.Text = BEGIN_STR
        Label_GainR.Text = BEGIN_STR
        Label_GainG.Text = BEGIN_STR
        Label_GainB.Text = BEGIN_STR
        Label_GainOffsetR.Text = BEGIN_STR
        Label_GainOffsetG.Text = BEGIN_STR
        Label_GainOffsetB.Text = BEGIN_STR
        Label_GainCoefR.Text = BEGIN_STR
        Label_GainCoefG.Text = BEGIN_STR
        Label_GainCoefB.Text = BEGIN_STR

        ' Repaints the cleared labels before the command is sent, since the form does not repaint
        ' on its own while this handler is still running.
        Me.Update()

        If PRINTER_CNTRL_AjustColorSensor() = False Then
            MsgBox("Printer not responding")
            Label_AdjColorSensStatus.Text = "Error"
            Button_AdjColorSens.Enabled = True

            Exit Sub

        End If

        Label_AdjColorSensStatus.Text = "WRK"
        ' Polling starts only after the command was accepted, and the counter is reset so the
        ' 30-read limit counts from this run.
        Timer_PolColorSensResult.Enabled = True
        sPollCount = 0

    End Sub

    ''' <summary>
    ''' Reads the current values once without starting or stopping the adjust poll. Only the gain,
    ''' offset and coefficient labels are preset to ---, so after a failed read those show ---,
    ''' while the raw and adjusted labels keep their earlier values.
    ''' </summary>
    Private Sub Button_GetAdjustStatus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_GetAdjustStatus.Click

        Label_GainR.Text = ERROR_STR
        Label_GainG.Text = ERROR_STR
        Label_GainB.Text = ERROR_STR
        Label_GainOffsetR.Text = ERROR_STR
        Label_GainOffsetG.Text = ERROR_STR
        Label_GainOffsetB.Text = ERROR_STR
        Label_GainCoefR.Text = ERROR_STR
        Label_GainCoefG.Text = ERROR_STR
        Label_GainCoefB.Text = ERROR_STR

        Me.Update()

        If GetAdjustResult(False) < 0 Then
            Label_AdjColorSensStatus.Text = "Error"
        End If

    End Sub

    ''' <summary>
    ''' Each tick makes one adjust read, which switches this timer off on entry. Example: the first
    ''' status-2 read takes the count from 0 to 1 and re-enables the timer; the 31st consecutive
    ''' status-2 read takes it to 31 and ends the run as Timeout.
    ''' </summary>
    Private Sub Timer_PolColorSensResult_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_PolColorSensResult.Tick

        Dim iResult As Integer

        iResult = GetAdjustResult(True)

        ' A positive result means the values are already on screen, so this branch only falls
        ' through to stop the timer and free the button.
        If iResult > 0 Then

        Else
            If iResult = 0 Then
                sPollCount = sPollCount + 1
                If sPollCount > 30 Then
                    Label_AdjColorSensStatus.Text = "Timeout"
                Else

                    ' Needed because GetAdjustResult switched the timer off; without this line the
                    ' poll would stop after one status-2 read and leave the start button disabled.
                    Timer_PolColorSensResult.Enabled = True
                    Exit Sub

                End If

            ElseIf iResult < 0 Then
                ' GetAdjustResult has already shown a message for this case; the value labels are
                ' then overwritten with --- below.
                Label_AdjColorSensStatus.Text = "Error"
            End If

            ' Timeout and error both reach this point, so numbers from an earlier run are not left
            ' beside the new status.
            Label_AdjColorSensGate.Text = ERROR_STR
            Label_RawR.Text = ERROR_STR
            Label_RawG.Text = ERROR_STR
            Label_RawB.Text = ERROR_STR
            Label_AjdR.Text = ERROR_STR
            Label_AjdG.Text = ERROR_STR
            Label_AjdB.Text = ERROR_STR
            Label_GainR.Text = ERROR_STR
            Label_GainG.Text = ERROR_STR
            Label_GainB.Text = ERROR_STR
            Label_GainOffsetR.Text = ERROR_STR
            Label_GainOffsetG.Text = ERROR_STR
            Label_GainOffsetB.Text = ERROR_STR
            Label_GainCoefR.Text = ERROR_STR
            Label_GainCoefG.Text = ERROR_STR
            Label_GainCoefB.Text = ERROR_STR
        End If


        Timer_PolColorSensResult.Enabled = False
        Button_AdjColorSens.Enabled = True

    End Sub

    ''' <summary>
    ''' Reads the colour sensor gain once and shows it. Returns -1 if the read or parse fails, 0 if
    ''' the printer still reports status 2 during an adjust run, and 1 once the values have been
    ''' written to the labels. An adjust read stops the polling timer on entry, so a caller that
    ''' wants more ticks must re-enable it; a plain read leaves a running poll alone.
    ''' </summary>
    Private Function GetAdjustResult(ByVal bWithAdjust As Boolean) As Integer

        Dim sPrnResponse As String
        Dim result As New CX2Protocol.AdjustColoSensorResult
        Dim iColor As System.Drawing.Color

        ' A string of BUFFER_SIZE null characters is passed to the read call together with its
        ' length.
        sPrnResponse = New String(CChar(vbNullChar), BUFFER_SIZE)
        If bWithAdjust Then Timer_PolColorSensResult.Enabled = False

        If PRINTER_MNT_RD_ColorSensGain(sPrnResponse, BUFFER_SIZE) < 0 Then
            Label_AdjColorSensStatus.Text = "Error"
            MsgBox("Printer not responding")
            Return (-1)
        End If

        If result.Parse(sPrnResponse) = False Then
            Label_AdjColorSensStatus.Text = "Error"
            MsgBox("Printer not responding")
            Return (-1)
        End If

        sPrnResponse = Nothing

        ' The background colour shows which kind of read last filled the values: white for a read
        ' during an adjust run, gray for a single status read.
        If bWithAdjust Then
            iColor = Drawing.Color.White
        Else
            iColor = Drawing.Color.Gray
        End If

        Label_RawR.BackColor = iColor
        Label_RawG.BackColor = iColor
        Label_RawB.BackColor = iColor
        Label_AjdR.BackColor = iColor
        Label_AjdG.BackColor = iColor
        Label_AjdB.BackColor = iColor
        Label_AdjColorSensStatus.BackColor = iColor

        ' A status other than 0, 1 or 2 leaves the status text unchanged but still writes all
        ' values. Status 2 on a plain read shows Adjust, then writes the values and returns 1.
        Select Case result.m_status
            Case 0
                Label_AdjColorSensStatus.Text = "OK"
            Case 1
                Label_AdjColorSensStatus.Text = "Failed"
            Case 2
                Label_AdjColorSensStatus.Text = "Adjust"
                If bWithAdjust = True Then
                    Return (0)
                End If
        End Select
        Label_AdjColorSensGate.Text = result.m_gateTime.ToString
        Label_RawR.Text = result.m_colorSensR.m_rawValue.ToString
        Label_RawG.Text = result.m_colorSensG.m_rawValue.ToString
        Label_RawB.Text = result.m_colorSensB.m_rawValue.ToString
        Label_AjdR.Text = result.m_colorSensR.m_adjValue.ToString
        Label_AjdG.Text = result.m_colorSensG.m_adjValue.ToString
        Label_AjdB.Text = result.m_colorSensB.m_adjValue.ToString
        ' Gains are shown as four hex digits, so a gain of 255 reads 0x00FF.
        Label_GainR.Text = "0x" & result.m_colorSensR.m_gain.ToString("X4")
        Label_GainG.Text = "0x" & result.m_colorSensG.m_gain.ToString("X4")
        Label_GainB.Text = "0x" & result.m_colorSensB.m_gain.ToString("X4")
        Label_GainOffsetR.Text = result.m_colorSensR.m_gainOffset.ToString
        Label_GainOffsetG.Text = result.m_colorSensG.m_gainOffset.ToString
        Label_GainOffsetB.Text = result.m_colorSensB.m_gainOffset.ToString
        Label_GainCoefR.Text = result.m_colorSensR.m_gainCoef.ToString
        Label_GainCoefG.Text = result.m_colorSensG.m_gainCoef.ToString
        Label_GainCoefB.Text = result.m_colorSensB.m_gainCoef.ToString

        Return (1)

    End Function

    ''' <summary>
    ''' Both ribbon buttons are disabled while the measure command is sent and turned back on
    ''' whether it succeeded or not.
    ''' </summary>
    Private Sub Button_MeasDiameter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_MeasDiameter.Click

        Button_RibonStatus.Enabled = False
        Button_MeasDiameter.Enabled = False

        If PRINTER_CNTRL_MeasDiameter() = False Then
            MsgBox("Printer not responding")
        Else
            MsgBoxAuto("Send request message.", 1, vbOKOnly)
        End If

        Button_RibonStatus.Enabled = True
        Button_MeasDiameter.Enabled = True

    End Sub

    Private Sub Button_RibonStatus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_RibonStatus.Click

        Label_RibonGate.Text = BEGIN_STR
        Label_RibonGainR.Text = BEGIN_STR
        Label_RibonGainG.Text = BEGIN_STR
        Label_RibonGainB.Text = BEGIN_STR
        Label_RibonGainOffsetR.Text = BEGIN_STR
        Label_RibonGainOffsetG.Text = BEGIN_STR
        Label_RibonGainOffsetB.Text = BEGIN_STR
        Label_RibonGainCoefR.Text = BEGIN_STR
        Label_RibonGainCoefG.Text = BEGIN_STR
        Label_RibonGainCoefB.Text = BEGIN_STR

        Button_RibonStatus.Enabled = False
        Button_MeasDiameter.Enabled = False

        ' A 1 ms interval makes the first read happen almost at once; the tick raises it to 100 ms
        ' once the printer reports status 2.
        Timer_ColorRibonStatusResult.Interval = 1
        Timer_ColorRibonStatusResult.Enabled = True
        sPollCount = 0

    End Sub

    Private Sub Timer_ColorRibonStatusResult_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_ColorRibonStatusResult.Tick

        Dim sPrnResponse As String = New String(CChar(vbNullChar), BUFFER_SIZE)
        Dim colorRibon As CX2Protocol.ColorRibonStatus

        ' Switched off on entry so no new tick can start while this read or its message box is in
        ' progress; each path that wants another read turns it back on.
        Timer_ColorRibonStatusResult.Enabled = False

        If PRINTER_MNT_RD_ColorRibonStatus(sPrnResponse, BUFFER_SIZE) < 0 Then
            Timer_ColorRibonStatusResult.Enabled = False
            Label_RibonStatus.Text = "Error"
            Button_RibonStatus.Enabled = True
            Button_MeasDiameter.Enabled = True
            MsgBox("Printer not responding")
            Exit Sub
        End If

        ' A parse failure ends the poll like a read failure does, but shows no message box.
        If colorRibon.Parse(sPrnResponse) = False Then
            Timer_ColorRibonStatusResult.Enabled = False
            Label_RibonStatus.Text = "Error"
            Button_RibonStatus.Enabled = True
            Button_MeasDiameter.Enabled = True
            Exit Sub
        End If

        sPrnResponse = Nothing

        ' Statuses 0 and 1, and any value other than 2, fall through to show the values and end
        ' the poll.
        Select Case colorRibon.m_status
            Case 0
                Label_RibonStatus.Text = "OK"
            Case 1
                Label_RibonStatus.Text = "Failed"
            Case 2
                ' Status-2 trace: the tick at count 0 takes the Else branch and raises the count
                ' to 1, still at the 1 ms interval; the next tick, at count 1, switches to 100 ms,
                ' raises the count to 2 and shows WRK with blank values.
                If sPollCount = 1 Then
                    ' Stopping and restarting around the interval change times the next tick with
                    ' the new 100 ms interval.
                    Timer_ColorRibonStatusResult.Stop()
                    Timer_ColorRibonStatusResult.Interval = 100
                    Timer_ColorRibonStatusResult.Start()
                    sPollCount = sPollCount + 1

                    Label_RibonStatus.Text = "WRK"

                    Label_RibonGate.Text = BEGIN_STR
                    Label_RibonGainR.Text = BEGIN_STR
                    Label_RibonGainG.Text = BEGIN_STR
                    Label_RibonGainB.Text = BEGIN_STR
                    Label_RibonGainOffsetR.Text = BEGIN_STR
                    Label_RibonGainOffsetG.Text = BEGIN_STR
                    Label_RibonGainOffsetB.Text = BEGIN_STR
                    Label_RibonGainCoefR.Text = BEGIN_STR
                    Label_RibonGainCoefG.Text = BEGIN_STR
                    Label_RibonGainCoefB.Text = BEGIN_STR
                    Exit Sub
                Else
                    ' From count 2, each status-2 tick adds one and polls again, and the tick
                    ' after the count reaches 31 gives up. That is about 30 polls of 100 ms plus
                    ' the time each read takes.
                    If sPollCount > 30 Then
                        Label_RibonStatus.Text = "Timeout"

                        Timer_ColorRibonStatusResult.Enabled = False
                        Button_RibonStatus.Enabled = True
                        Button_MeasDiameter.Enabled = True
                        Exit Sub
                    Else

                        sPollCount = sPollCount + 1
                        Timer_ColorRibonStatusResult.Enabled = True
                        Exit Sub

                    End If
                End If

        End Select

        Label_RibonGate.Text = colorRibon.m_gateTime.ToString
        Label_RibonGainR.Text = "0x" & colorRibon.m_colorR.m_gain.ToString("X4")
        Label_RibonGainG.Text = "0x" & colorRibon.m_colorG.m_gain.ToString("X4")
        Label_RibonGainB.Text = "0x" & colorRibon.m_colorB.m_gain.ToString("X4")
        Label_RibonGainOffsetR.Text = colorRibon.m_colorR.m_gainOffset.ToString
        Label_RibonGainOffsetG.Text = colorRibon.m_colorG.m_gainOffset.ToString
        Label_RibonGainOffsetB.Text = colorRibon.m_colorB.m_gainOffset.ToString
        Label_RibonGainCoefR.Text = colorRibon.m_colorR.m_gainCoef.ToString
        Label_RibonGainCoefG.Text = colorRibon.m_colorG.m_gainCoef.ToString
        Label_RibonGainCoefB.Text = colorRibon.m_colorB.m_gainCoef.ToString
        Timer_ColorRibonStatusResult.Enabled = False

        Timer_ColorRibonStatusResult.Enabled = False
        ' The buttons are freed only here and on the error and timeout paths, so they stay
        ' disabled for the whole poll.
        Button_RibonStatus.Enabled = True
        Button_MeasDiameter.Enabled = True


    End Sub

End Class
