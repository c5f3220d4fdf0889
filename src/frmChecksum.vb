' Asks the printer for the firmware version and checksum of three models (indexes 0 to 2) and
' writes them into each model's pair of labels.
Option Strict Off
Option Explicit On

Friend Class frmChecksum
	Inherits System.Windows.Forms.Form

    Private Sub Button_Get_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Get.Click

        ' Disabled for the whole loop so a second click can't start another round of queries
        ' before this one ends.
        Button_Get.Enabled = False

        Dim checksum As String
        Dim version As String
        Dim Model As String

        ' The index picks both the model passed to the query calls and the label pair that gets
        ' its results, with index 2 going to the 610 labels.
        For i As Integer = 0 To 2

            Select Case i
                Case 0
                    Model = "300dpi"
                Case 1
                    Model = "600dpi"
                Case Else
                    Model = "Slow"
            End Select

            version = PRINTER_MNTR_Version(i)
            ' A version that comes back empty shows as "  N/A" instead of a blank label.
            If version = "" Then
                version = "  N/A"
            End If

            checksum = PRINTER_MNTR_Checksum(i)
            ' An empty checksum only raises a message and does not stop the loop, so the other
            ' models are still queried.
            If checksum = "" Then
                MsgBox("Printer not responding")
            End If

            Select Case i
                Case 0
                    Label_CWDVersion300.Text = version
                    Label_CWDChecksum300.Text = ConvertHexString(checksum)
                Case 1
                    Label_CWDVersion600.Text = version
                    Label_CWDChecksum600.Text = ConvertHexString(checksum)
                Case Else
                    Label_CWDVersion610.Text = version
                    Label_CWDChecksum610.Text = ConvertHexString(checksum)
            End Select

        Next

        Button_Get.Enabled = True

    End Sub
End Class
