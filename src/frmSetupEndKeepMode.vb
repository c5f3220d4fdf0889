''' <summary>
''' Reads and writes the printer's end keep mode through a two-entry combo box, where index 0 turns
''' the mode on and index 1 turns it off. Get fills the combo from the printer's reply, Setup sends
''' the selected index back, and Setup stays disabled until there is a selection.
''' </summary>
Public Class frmSetupEndKeepMode


    Private Sub Button_Get_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Get.Click
        Dim response As String

        Button_Get.Enabled = False
        Button_Setup.Enabled = False
        ' Clears the selection first, so the combo is blank if the read fails.
        ComboBox_SW.SelectedIndex = -1
        ' Repaints now so the disabled buttons and blank combo show during the blocking read.
        Update()

        Sleep(100)

        response = PRINTER_MNTR_MNT_RD_EndKeepMode()
        ' An empty reply counts as no answer, and Setup is left disabled.
        If response.Length = 0 Then
            MsgBox("Printer not responding")
            ComboBox_SW.Text = ""
            Button_Get.Enabled = True
            Exit Sub
        End If

        ' A reply beginning with "00" selects index 1, the off entry; any other reply selects
        ' index 0.
        If response.StartsWith("00") Then
            ComboBox_SW.SelectedIndex = 1
        Else
            ComboBox_SW.SelectedIndex = 0
        End If
        Button_Get.Enabled = True
        Button_Setup.Enabled = True

    End Sub

    Private Sub Button_Setup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Setup.Click
        Dim enableMode As Boolean

        Button_Get.Enabled = False
        Button_Setup.Enabled = False
        If ComboBox_SW.SelectedIndex = 0 Then
            enableMode = True
        Else
            enableMode = False
        End If
        If PRINTER_MNT_WT_EndKeepMode(enableMode) = False Then
            MsgBox("Printer not responding")
        End If
        Button_Get.Enabled = True
        Button_Setup.Enabled = True

    End Sub

    Private Sub frmSetupEndKeepMode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button_Setup.Enabled = False
    End Sub

    ''' <summary>
    ''' Only ever enables Setup; the buttons' handlers are what disable it.
    ''' </summary>
    Private Sub ComboBox_SW_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_SW.SelectedIndexChanged
        If ComboBox_SW.Text.Length > 0 Then
            Button_Setup.Enabled = True
        End If
    End Sub
End Class
