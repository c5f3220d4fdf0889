' Reads and writes the printer's head rank, shown in Text1 and kept within 3600 to 4400. Get
' parses the printer's reply. Setup and leaving the box both clamp the value, Setup then sends it,
' and a successful write also stores it in HeadRank.
Option Strict Off
Option Explicit On

Friend Class frmSetupHeadRank

    Private Const Title As String = "Setup HeadRank"

    Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        Dim s As String
        s = PRINTER_MNTR_HeadRank()
        ' A valid reply starts with "HR" and carries the value in the next four characters, so
        ' "HR4000" shows 4000.
        If Strings.Left(s, 2) = "HR" Then
            Text1.Text = Val(Mid(s, 3, 4))
        Else
            MsgBox("Printer not responding")
            Text1.Text = ""
        End If
    End Sub

    Private Sub cmdSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetup.Click
        ' Val returns 0 for non-numeric text, so such input is raised to 3600, and a typed 4500
        ' becomes 4400.
        If Val(Text1.Text) < 3600 Then
            Text1.Text = 3600
        ElseIf Val(Text1.Text) > 4400 Then
            Text1.Text = 4400
        End If
        If PRINTER_MNTW_HeadRank(Val(Text1.Text)) = True Then
            HeadRank = Val(Text1.Text)
            cmdSetup.Enabled = True
        Else
            MsgBox("Printer not responding")
        End If
    End Sub

    ''' <summary>
    ''' Clamps here too, so the shown value already matches what Setup will send.
    ''' </summary>
    Private Sub Text1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Leave
        If Val(Text1.Text) < 3600 Then
            Text1.Text = 3600
        ElseIf Val(Text1.Text) > 4400 Then
            Text1.Text = 4400
        End If
        cmdSetup.Enabled = True
    End Sub


    Private Sub frmSetupHeadRank_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
        cmdSetup.Enabled = False
    End Sub


    ''' <summary>
    ''' Writing a clamped number back raises this handler, which keeps Setup enabled for any
    ''' non-empty text.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        If Text1.Text.Length > 0 Then
            cmdSetup.Enabled = True
        Else
            cmdSetup.Enabled = False
        End If
    End Sub
End Class
