' Reads and clears printer sheet counters through Cx2Stat calls on the port from GetCvPort.CvPort,
' which is looked up again on every call. Each Get handler shows a counter's value in its label,
' or "Error" when the call returns a negative number. Each Clear handler clears one counter and
' then reads it back so the label shows the value after the clear.
Option Strict Off
Option Explicit On
Friend Class frmPrintSheetsCounter
	Inherits System.Windows.Forms.Form
	
	
	Private Const Title As String = "Print Sheets Counter"
	
	''' <summary>
	''' Reads the L, A and B counters with separate calls, so one failed read marks only its own
	''' label "Error" and the other labels still update.
	''' </summary>
	Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        Dim Count As Integer
        Count = Cx2Stat.CvGetCounterL(GetCvPort.CvPort)
        ' A negative result means failure, while zero is a valid count: 0 shows "0" and -1 shows
        ' "Error".
        If Count >= 0 Then
            labCounterL.Text = Count.ToString
        Else
            labCounterL.Text = "Error"
        End If

        Count = Cx2Stat.CvGetCounterA(GetCvPort.CvPort)
        If Count >= 0 Then
            labCounterA.Text = Count.ToString
        Else
            labCounterA.Text = "Error"
        End If

        Count = Cx2Stat.CvGetCounterB(GetCvPort.CvPort)
        If Count >= 0 Then
            labCounterB.Text = Count.ToString
        Else
            labCounterB.Text = "Error"
        End If
	End Sub
	
    Private Sub cmdClearA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearA.Click

        Dim Count As Integer
        If Cx2Stat.CvSetClearCounterA(GetCvPort.CvPort) Then
            ' The value read back after a clear is checked as in the Get handlers.
            Count = Cx2Stat.CvGetCounterA(GetCvPort.CvPort)
            labCounterA.Text = If(Count >= 0, Count.ToString, "Error")
        Else
            ' Only a False result from the clear call reaches here, and the label keeps its
            ' previous text.
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub cmdClearB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearB.Click
        Dim Count As Integer
        If Cx2Stat.CvSetClearCounterB(GetCvPort.CvPort) Then
            Count = Cx2Stat.CvGetCounterB(GetCvPort.CvPort)
            labCounterB.Text = If(Count >= 0, Count.ToString, "Error")
        Else
            MsgBox("Printer not responding")
        End If

    End Sub
	
	Private Sub frmPrintSheetsCounter_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
	End Sub
	
    Private Sub cmdClearM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearM.Click
        Dim Count As Integer
        ' The M counter uses SetClearCounterM and GetCounterM, not the Cv-prefixed calls used for
        ' A and B.
        If Cx2Stat.SetClearCounterM(GetCvPort.CvPort) Then
            Count = Cx2Stat.GetCounterM(GetCvPort.CvPort)
            labCounterM.Text = If(Count >= 0, Count.ToString, "Error")
        Else
            MsgBox("Printer not responding")
        End If
    End Sub

    ''' <summary>
    ''' Handles Button1.Click, and reads the Matte counter and then the M counter, checking each
    ''' result on its own.
    ''' </summary>
    Private Sub cmdGetMatte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Count As Integer
        Count = Cx2Stat.GetCounterMatte(GetCvPort.CvPort)

        If Count >= 0 Then
            labCounterMatte.Text = Count.ToString
        Else
            labCounterMatte.Text = "Error"
        End If

        Count = Cx2Stat.GetCounterM(GetCvPort.CvPort)
        If Count >= 0 Then
            labCounterM.Text = Count.ToString
        Else
            labCounterM.Text = "Error"
        End If

    End Sub
End Class
