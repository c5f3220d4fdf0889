Option Strict Off
Option Explicit On
''' <summary>
''' Option > Setup of Standby Mode Transition Time; values outside 0–9999 are clamped.
''' </summary>
Friend Class frmSetupStandbyMode

    Private Const Title As String = "Setup of Standby Mode Transition Time"

    Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        Dim s As String
        s = PRINTER_MNTR_StandbyTime()
        If s = "" Then
            MsgBox("Printer not responding")
            txtStandbyTime.Text = ""
        Else
            txtStandbyTime.Text = Val(s)
        End If
    End Sub

    Private Sub cmdSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetup.Click
        If Val(txtStandbyTime.Text) < 0 Then
            txtStandbyTime.Text = 0
        ElseIf Val(txtStandbyTime.Text) > 9999 Then
            txtStandbyTime.Text = 9999
        End If
        If PRINTER_MNT_WT_StandbyTime(Val(txtStandbyTime.Text)) = False Then
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub txtStandbyTime_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtStandbyTime.Leave
        If Val(txtStandbyTime.Text) < 0 Then
            txtStandbyTime.Text = 0
        ElseIf Val(txtStandbyTime.Text) > 9999 Then
            txtStandbyTime.Text = 9999
        End If
    End Sub

    Private Sub frmSetupStandbyMode_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
        cmdSetup.Enabled = False
    End Sub

    Private Sub txtStandbyTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStandbyTime.TextChanged
        If txtStandbyTime.Text.Length > 0 Then
            cmdSetup.Enabled = True
        Else
            cmdSetup.Enabled = False
        End If
    End Sub
End Class
