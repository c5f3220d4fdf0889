''' <summary>
''' Runs a color sensor adjustment on the printer and shows its result, which is the gate time plus
''' each R, G and B channel's raw value, adjusted value, gain offset and gain coefficient. The
''' adjust button resets every label to "-", starts the adjustment and, on success, starts the poll
''' timer and zeroes sPollCount. Each timer tick reads the result through GetAdjustResult(True).
''' While the printer still reports status 2, the tick counts up and polls again until the count
''' passes 30. Any final outcome (done, timeout or error) stops the timer and enables the button
''' again.
''' </summary>
Public Class frmColorSensorAdjustmentC

    ''' <summary>
    ''' Length of the null-filled string given to the result read.
    ''' </summary>
    Private Const BUFFER_SIZE As Integer = 256


    Private Const BEGIN_STR As String = "-"
    Private Const ERROR_STR As String = "---"
    ''' <summary>
    ''' Number of ticks that found the adjustment still running since the last start; only the tick
    ''' handler increments it.
    ''' </summary>
    Private sPollCount As Integer

    Private Sub Button_AdjColorSens_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AdjColorSens.Click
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
        Label_GainOffsetR.Text = BEGIN_STR
        Label_GainOffsetG.Text = BEGIN_STR
        Label_GainOffsetB.Text = BEGIN_STR
        Label_GainCoefR.Text = BEGIN_STR
        Label_GainCoefG.Text = BEGIN_STR
        Label_GainCoefB.Text = BEGIN_STR


        ' On failure the timer is never started, so the button is re-enabled here so that the user
        ' can retry.
        If (PRINTER_CNTRL_AjustColorSensor() = False) Then
            Label_AdjColorSensStatus.Text = "Error"
            Button_AdjColorSens.Enabled = True
            Return
        End If
        Label_AdjColorSensGate.Text = BEGIN_STR
        Label_RawR.Text = BEGIN_STR
        Label_RawG.Text = BEGIN_STR
        Label_RawB.Text = BEGIN_STR
        Label_AjdR.Text = BEGIN_STR
        Label_AjdG.Text = BEGIN_STR
        Label_AjdB.Text = BEGIN_STR
        Label_GainOffsetR.Text = BEGIN_STR
        Label_GainOffsetG.Text = BEGIN_STR
        Label_GainOffsetB.Text = BEGIN_STR
        Label_GainCoefR.Text = BEGIN_STR
        Label_GainCoefG.Text = BEGIN_STR
        Label_GainCoefB.Text = BEGIN_STR
        Label_AdjColorSensStatus.Text = "WRK"

        Timer_PolColorSensResult.Enabled = True
        sPollCount = 0
    End Sub

    ''' <summary>
    ''' Passes False, so a status 2 result still fills in the values, on gray backgrounds.
    ''' </summary>
    Private Sub Button_GetAdjustStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GetAdjustResult(False)

    End Sub

    Private Sub Timer_PolColorSensResult_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_PolColorSensResult.Tick
        Dim res As Integer = GetAdjustResult(True)
        ' GetAdjustResult returns 1 when values were shown, 0 when the adjustment is still running
        ' and -1 on error.
        If (res <= 0) Then
            If (res = 0) Then
                sPollCount = sPollCount + 1
                ' Counts 1 to 30 keep polling; the 31st still-running result reports Timeout.
                If (sPollCount > 30) Then
                    Label_AdjColorSensStatus.Text = "Timeout"
                Else
                    ' GetAdjustResult disables the timer on every call, so polling continues only
                    ' if it is re-enabled here.
                    Timer_PolColorSensResult.Enabled = True
                    Return
                End If
            ElseIf (res < 0) Then
                Label_AdjColorSensStatus.Text = "Error"
            End If
            ' Timeout and error both end here; a result of 1 skips this and keeps the values it
            ' displayed.
            Label_AdjColorSensGate.Text = ERROR_STR
            Label_RawR.Text = ERROR_STR
            Label_RawG.Text = ERROR_STR
            Label_RawB.Text = ERROR_STR
            Label_AjdR.Text = ERROR_STR
            Label_AjdG.Text = ERROR_STR
            Label_AjdB.Text = ERROR_STR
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

    Private Function GetAdjustResult(ByVal bWithAdjust As Boolean) As Integer
        Dim buffer As String = New String(vbNullChar, BUFFER_SIZE)
        ' Stops the timer for manual and polled calls alike; the caller decides whether to restart
        ' it.
        Timer_PolColorSensResult.Enabled = False
        ' A negative return counts as a failed send.
        If (PRINTER_MNT_RD_ColorSensGain(buffer, BUFFER_SIZE) < 0) Then
            Label_AdjColorSensStatus.Text = "Error"
            MsgBox("Error occurred in sending the result request command.")
            Return -1
        End If
        Dim res As CX2Protocol.AdjustColoSensorResult
        If (res.Parse(buffer) = False) Then
            Label_AdjColorSensStatus.Text = "Error"
            MsgBox("Error occurred in parse message.")
            Return -1
        End If
        buffer = Nothing
        Dim baseColor As Color
        ' White marks a polled result and gray a manual read.
        If (bWithAdjust = True) Then
            baseColor = Color.White
        Else
            baseColor = Color.Gray
        End If
        Label_RawR.BackColor = baseColor
        Label_RawG.BackColor = baseColor
        Label_RawB.BackColor = baseColor
        Label_AjdR.BackColor = baseColor
        Label_AjdG.BackColor = baseColor
        Label_AjdB.BackColor = baseColor
        Label_AdjColorSensStatus.BackColor = baseColor

        ' Other status codes leave the status text unchanged but still display the values.
        Select Case res.m_status
            Case 0
                Label_AdjColorSensStatus.Text = "OK"
            Case 1
                Label_AdjColorSensStatus.Text = "Failed"
            Case 2
                Label_AdjColorSensStatus.Text = "Adjust"
                ' Returns before writing any values, so the labels keep "-" while polling
                ' continues.
                If (bWithAdjust = True) Then
                    Return 0
                End If
        End Select

        Label_AdjColorSensGate.Text = res.m_gateTime.ToString()
        Label_RawR.Text = res.m_colorSensR.m_rawValue.ToString()
        Label_RawG.Text = res.m_colorSensG.m_rawValue.ToString()
        Label_RawB.Text = res.m_colorSensB.m_rawValue.ToString()
        Label_AjdR.Text = res.m_colorSensR.m_adjValue.ToString()
        Label_AjdG.Text = res.m_colorSensG.m_adjValue.ToString()
        Label_AjdB.Text = res.m_colorSensB.m_adjValue.ToString()
        Label_GainOffsetR.Text = res.m_colorSensR.m_gainOffset.ToString()
        Label_GainOffsetG.Text = res.m_colorSensG.m_gainOffset.ToString()
        Label_GainOffsetB.Text = res.m_colorSensB.m_gainOffset.ToString()
        Label_GainCoefR.Text = res.m_colorSensR.m_gainCoef.ToString()
        Label_GainCoefG.Text = res.m_colorSensG.m_gainCoef.ToString()
        Label_GainCoefB.Text = res.m_colorSensB.m_gainCoef.ToString()

        ' Signals the tick handler to stop polling without overwriting the displayed values.
        Return 1
    End Function
    Private Sub frmColorSensorAdjustmentC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
