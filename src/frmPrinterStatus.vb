Option Strict Off
Option Explicit On
''' <summary>
''' Status > Printer Status: shows the printer status as text.
''' </summary>
Friend Class frmPrinterStatus

    Private Const Title As String = "Printer Status"

    Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        Dim st As Integer = Cx2Stat.GetStatus(GetCvPort.CvPort)
        If st < 0 Then
            txtStatus.Text = "Error"
        Else
            txtStatus.Text = CX2Protocol.Convert_StatusToString(st)
        End If
    End Sub

    Private Sub frmPrinterStatus_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
    End Sub
End Class
