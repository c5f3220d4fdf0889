Option Strict Off
Option Explicit On
''' <summary>
''' Option > Setup of Printer Serial No: reads and writes the printer serial number.
''' </summary>
Friend Class frmSetupSerialNo

    Private Const Title As String = "Setup of Printer Serial No"

    Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        Dim s As String
        s = PRINTER_INFO_SerialNo()
        If s = "" Then
            MsgBox("Printer not responding")
            txtSerialNo.Text = ""
        Else
            If Strings.Right(s, 1) = vbCr Then
                s = Strings.Left(s, s.Length - 1)
            End If
            txtSerialNo.Text = s
        End If
    End Sub

    Private Sub cmdSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetup.Click
        If PRINTER_MNTW_Serial(txtSerialNo.Text) = False Then
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub frmSetupSerialNo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
        cmdSetup.Enabled = False
    End Sub

    Private Sub txtSerialNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSerialNo.TextChanged
        If txtSerialNo.Text.Length > 0 Then
            cmdSetup.Enabled = True
        Else
            cmdSetup.Enabled = False
        End If
    End Sub
End Class
