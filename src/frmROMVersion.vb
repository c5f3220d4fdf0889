Option Strict Off
Option Explicit On
''' <summary>
''' Status > ROM Version: reads the firmware version from the log header (record 0).
''' </summary>
Friend Class frmROMVersion

    Private Const Title As String = "ROM Version"

    Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        Dim buf(512) As Byte
        Dim info As New CX2Protocol.LogInfoStruct
        Dim ver As String = ""
        If PRINTER_ERR_LOG_QueryLog(0, buf, 512) Then
            info.Parse(buf)
            ver = (info.version & "").TrimEnd(Chr(0))
        End If
        If ver = "" Then
            txtVersion.Text = ""
            MsgBox("Printer not responding")
        Else
            txtVersion.Text = ver
        End If
    End Sub

    Private Sub frmROMVersion_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
    End Sub
End Class
