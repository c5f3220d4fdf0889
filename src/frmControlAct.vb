''' <summary>
''' Sends a fixed-width actuator control command built from four numeric fields, then polls on a
''' timer for its result. A Send click disables the button, checks the ranges and formats the
''' fields. It sends the command, clears stPollCount and starts Timer_PolResult. Each tick reads a
''' reply, takes the two-character status after "STS-" and shows OK or NG. A non-"00" status re-arms
''' the timer until 30 replies have been counted. The button is re-enabled only when polling ends or
''' an error occurs, so one command is in flight at a time.
''' </summary>
Public Class frmControlAct
    ''' <summary>
    ''' Reply buffer length in characters; the buffer is pre-filled with null characters before each
    ''' read.
    ''' </summary>
    Const BUFFER_SIZE = 64
    Dim stPollCount As Integer

    Private Sub Button_Send_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles Button_Send.Click

        Button_Send.Enabled = False

        Dim sSendCmd As String
        Dim sType As String
        Dim sParam1, sParam2 As String
        Dim stType, stParam1, stParam2, stOpt As Integer

        ' Each field must be a whole number in its labelled range (option 0..99), or the command
        ' would lose its fixed layout.
        If Not (Integer.TryParse(TextBox_Type.Text, stType) And Integer.TryParse(TextBox_Parameter1.Text, stParam1) And _
                Integer.TryParse(TextBox_Parameter2.Text, stParam2) And Integer.TryParse(TextBox_Option.Text, stOpt)) _
            OrElse stType < 0 OrElse stType > 99 OrElse stParam1 < 0 OrElse stParam1 > 99 _
            OrElse stParam2 < 0 OrElse stParam2 > 99999999 OrElse stOpt < 0 OrElse stOpt > 99 Then
            MsgBox("Values are empty, or invalid values.")
            GoTo END_SUB
        End If
        sType = stType.ToString("00")
        sParam1 = stParam1.ToString("00")
        sParam2 = stParam2.ToString("00000000")

        ' Example: type 5, parameter1 3, parameter2 1234 and option 7 give
        ' "05"+"03"+"00001234"+"07", which is "05030000123407" (14 characters).
        sSendCmd = sType & sParam1 & sParam2 & stOpt.ToString("00")

        If (Not PRINTER_CTRL_ControlActuator(sSendCmd)) Then
            MsgBox("Error occurred in sending the control command.")
            GoTo END_SUB
        End If

        Timer_PolResult.Enabled = True
        ' The count is reset here so each send gets a fresh 30 polls.
        stPollCount = 0

        ' This exit skips END_SUB, so the button stays disabled while polling runs.
        Exit Sub
END_SUB:
        Button_Send.Enabled = True

    End Sub


    Private Sub Timer_PolResult_Tick(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles Timer_PolResult.Tick

        Dim sFctResult As String
        Dim iStsPos As Integer, sRes As String

        sFctResult = New String(vbNullChar, BUFFER_SIZE)

        ' The timer is stopped first; it restarts only on the retry path.
        Timer_PolResult.Enabled = False

        If (PRINTER_MNT_RD_ControlActuator(sFctResult, BUFFER_SIZE) < 0) Then
            Label_Result.Text = "Error"
            MsgBox("Error occurred in sending the adjustment result request.")
            GoTo END_SUB
        End If

        iStsPos = sFctResult.IndexOf("STS-")

        If (iStsPos < 0) Then
            Label_Result.Text = "Error"
            MsgBox("Error occurred in parse message.")
            GoTo END_SUB
        End If

        ' IndexOf is 0-based but Mid$ is 1-based, so +5 takes the two characters right after
        ' "STS-". For example, "STS-03" at index 0 gives Mid$(s, 5, 2) = "03".
        sRes = Mid$(sFctResult, iStsPos + 5, 2)

        If (sRes <> "00") Then
            stPollCount = stPollCount + 1
            Label_Result.Text = "NG(" & sRes & ")"
            ' After 30 non-"00" replies, polling stops and the last NG code stays shown.
            If (stPollCount < 30) Then
                Timer_PolResult.Enabled = True
                Exit Sub
            End If
        Else
            Label_Result.Text = "OK"
        End If

        sFctResult = Nothing
        Timer_PolResult.Enabled = False

END_SUB:
        Timer_PolResult.Enabled = False
        Button_Send.Enabled = True


    End Sub

End Class
