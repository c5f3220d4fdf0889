''' <summary>
''' Starts a printer motor adjustment, polls for its result with a timer, and copies motor
''' correction data between the printer and .mcd files. The adjust click disables both buttons and
''' calls the printer; only if it accepts does it start the timer. Each tick reads the result
''' through getMotorAdjustmentResult, which the Get Result button also uses; it fills the labels and
''' returns the status or -1. Polling keeps going while the status is 2, up to a limit, and the
''' buttons come back only when it stops. FilePath2 sets the first folder of both file dialogs and
''' changes only after the printer accepts a written file.
''' </summary>
Public Class frmMotorAdjustment
    Private Const BUFFER_SIZE As Integer = 256
    Private Const BEGIN_STR As String = ""
    Private Const ERROR_STR As String = "----"

    ''' <summary>
    ''' Counts ticks that saw status 2. It is reset to 0 when an adjustment starts, and passing 150
    ''' ends polling with Timeout.
    ''' </summary>
    Private sPollCount As Integer

    Private Sub Button_AdjMotor_Click(sender As Object, e As EventArgs) Handles Button_AdjMotor.Click
        ' Both buttons stay disabled until polling ends or the start call fails, so two
        ' adjustments or reads can't overlap.
        Button_AdjMotor.Enabled = False
        Button_GetResult.Enabled = False

        If PRINTER_CNTRL_AdjustMotor() = False Then
            Label_AdjMotorStatus.Text = "Error"
            Label_CorrValue.Text = "Error"
            Button_AdjMotor.Enabled = True
            Button_GetResult.Enabled = True
        Else
            Label_AdjMotorStatus.Text = ""
            Label_CorrValue.Text = ""
            ' The labels are blanked so an old result doesn't show while the timer waits.
            Timer_PolResult.Enabled = True
            sPollCount = 0
        End If
    End Sub

    Private Sub Timer_PolResult_Tick(sender As Object, e As EventArgs) Handles Timer_PolResult.Tick
        Dim sBuf As String = New String(Chr(0), BUFFER_SIZE)
        Dim pMotorRslt As CX2Protocol.AdjustMotorResultRec
        Dim iStatus As Integer
        ' The timer stops at once so no tick runs while the printer is being read; only the
        ' still-adjusting path turns it back on.
        Timer_PolResult.Enabled = False

        ' Sets the labels and returns the status, or -1 if reading or parsing fails.
        iStatus = getMotorAdjustmentResult()

        If PRINTER_MNT_RD_AdjustMotorResult(sBuf, BUFFER_SIZE) < 0 Then
            Label_AdjMotorStatus.Text = "Error"
            Label_CorrValue.Text = "Error"
        Else
            If pMotorRslt.Parse(sBuf) = False Then
                Label_AdjMotorStatus.Text = "Error"
                Label_CorrValue.Text = "Error"
            Else
                sBuf = Nothing
                ' Status 2 means the adjustment is still running; any other status ends polling.
                ' For example, the 151st status-2 tick raises the count to 151 and shows Timeout.
                If iStatus = 2 Then
                    sPollCount = sPollCount + 1
                    If sPollCount > 150 Then
                        Label_AdjMotorStatus.Text = "Timeout"
                        Label_CorrValue.Text = ERROR_STR
                    Else
                        Timer_PolResult.Enabled = True
                        ' Returning here skips the re-enable at the end, so the buttons stay off
                        ' while polling goes on.
                        Return
                    End If
                End If
            End If
        End If
        Button_AdjMotor.Enabled = True
        Button_GetResult.Enabled = True
    End Sub

    Private Sub Button_GetResult_Click(sender As Object, e As EventArgs) Handles Button_GetResult.Click
        Button_AdjMotor.Enabled = False
        Button_GetResult.Enabled = False
        ' Reads once with no polling, so the labels may show "Adjust" if the printer is still
        ' working.
        getMotorAdjustmentResult()
        Button_AdjMotor.Enabled = True
        Button_GetResult.Enabled = True
    End Sub

    Private Function getMotorAdjustmentResult() As Integer
        Dim sBuf As String = New String(Chr(0), BUFFER_SIZE)
        Dim pMotorRslt As CX2Protocol.AdjustMotorResultRec

        If PRINTER_MNT_RD_AdjustMotorResult(sBuf, BUFFER_SIZE) < 0 Then
            Label_AdjMotorStatus.Text = "Error"
            Label_CorrValue.Text = "Error"
        Else
            If pMotorRslt.Parse(sBuf) = False Then
                Label_AdjMotorStatus.Text = "Error"
                Label_CorrValue.Text = "Error"
            Else
                sBuf = Nothing
                ' Status 0 shows the correction value, and 1 shows "----". Status 2 leaves the
                ' value label as it is, and any other code leaves both labels but is still
                ' returned.
                Select Case pMotorRslt.m_status
                    Case 0
                        Label_AdjMotorStatus.Text = "OK"
                        Label_CorrValue.Text = pMotorRslt.m_correctVal.ToString()
                    Case 1
                        Label_AdjMotorStatus.Text = "Failed"
                        Label_CorrValue.Text = ERROR_STR
                    Case 2
                        Label_AdjMotorStatus.Text = "Adjust"
                End Select

                Return pMotorRslt.m_status
            End If
        End If
        sBuf = Nothing
        Return -1
    End Function

    Private Sub cmdHCDWrite_Click(sender As Object, e As EventArgs) Handles cmdHCDWrite.Click
        ' Any runtime error in this handler jumps to FileOpenError.
        On Error GoTo FileOpenError
        Dim FileNameW As String
        Dim FnStruct As FNStructType
        With OpenFileDialog1
            .Title = "Write data"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.mcd|*.mcd"

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                FileNameW = (.FileName)
                If FileNameW = "" Then Exit Sub
            Else
                Exit Sub
            End If
        End With


        ' The folder taken from the chosen name goes into FilePath2 only after the printer accepts
        ' the file.
        ParseFileName(FileNameW, FnStruct)
        With frmMain.StatusStrip1.Items
            ' The status text is drawn before the blocking send and cleared afterward, whatever
            ' the result.
            .Add("SENDING!")
            frmMain.StatusStrip1.Update()
            Me.Update()
            If PRINTER_MNTW_MotorCorrectionData(FileNameW) = False Then
                MsgBox("Printer not responding")
            Else
                FilePath2 = FnStruct.path
            End If
            .Clear()
        End With

        Exit Sub
FileOpenError:
        MsgBox("FileOpen Error", , "DS2-Tools")
        FileClose(1)

    End Sub

    Private Sub cmdHCDLoad_Click(sender As Object, e As EventArgs) Handles cmdHCDLoad.Click
        On Error GoTo FileOpenError
        Dim FileNameR As String


        Dim Dialog1 As New SaveFileDialog
        Dim strm As System.IO.StreamWriter
        Dim CNT As Integer
        Dim CNT0 As Integer
        Dim RecCNT As Integer
        ' An upper bound of &H2000 gives 8193 bytes, and UBound + 1 passes that full size as the
        ' capacity.
        Dim ComBuf(&H2000) As Byte
        Dim buf1 As UInt16

        With Dialog1

            .Title = "Select Motor Correctin Data File"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.mcd|*.mcd"
            .RestoreDirectory = True
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                FileNameR = (.FileName)
            Else
                .Dispose()
                Exit Sub
            End If
            .Dispose()
        End With

        'Open file


        With frmMain.StatusStrip1.Items
            .Add("LOADING...")
            frmMain.StatusStrip1.Update()
            Me.Update()

            ' Overwrites any existing file, using Shift_JIS text.
            strm = New System.IO.StreamWriter(FileNameR, False, System.Text.Encoding.GetEncoding("Shift_JIS"))
            ' Reads nine blocks, 0 to 8, and writes one text line each. A negative count stops the
            ' loop, and lines already written stay in the file.
            For CNT = 0 To 8
                RecCNT = PRINTER_MNTR_MotorCorrectionData(CNT, ComBuf, UBound(ComBuf) + 1)
                If RecCNT < 0 Then
                    MsgBox("Printer not responding")
                    Exit For
                End If

                CNT0 = 0
                Do While CNT0 < RecCNT
                    ' The low byte comes first. For example, bytes &H34, &H12 give &H1234, written
                    ' as 4660. Commas go between values but not after the last one.
                    buf1 = ComBuf(CNT0) + ComBuf(CNT0 + 1) * &H100
                    strm.Write(buf1)
                    CNT0 = CNT0 + 2
                    If CNT0 < RecCNT Then
                        strm.Write(Chr(&H2C))
                    End If
                Loop
                ' Ends each block's line, even when the block is empty.
                strm.Write(vbCrLf)

            Next CNT

            strm.Close()

            frmMain.StatusStrip1.Items.Clear()
        End With

        Exit Sub
FileOpenError:
        MsgBox("FileOpen Error", , "DS2-Tools")
        ' Closes the writer if the error came after it was opened.
        If strm IsNot Nothing Then strm.Close()
        FileClose(1)

    End Sub
End Class
