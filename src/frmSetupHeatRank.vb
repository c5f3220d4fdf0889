' Reads and writes the printer's heat rank through a combo listing 10 down to -10. The printer
' uses 0 to 20, so Get subtracts 10 to pick an entry, and Setup adds 10 before writing and stores
' the result in HeatRank on success. The combo's change handler is detached while code sets the
' selection, so only a user's choice or a successful read enables Setup.
Option Strict Off
Option Explicit On

Friend Class frmSetupHeatRank

    Private Const Title As String = "Setup HeatRank"

    Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        Dim s As String
        Dim value As Single

        cmdGet.Enabled = False
        cmdSetup.Enabled = False
        RemoveHandler Combo1.SelectedIndexChanged, AddressOf Combo1_SelectedIndexChanged
        s = PRINTER_MNTR_HeatRank()
        If Strings.Left(s, 2) = "HS" Then
            ' The value is the three characters after "HS". Values 0 to 20 map to index 20 -
            ' value, whose entry reads value - 10, so "HS015" gives index 5, entry "5".
            value = Val(Mid(s, 3, 3))
            If value >= 0 And value <= 20 Then
                Combo1.SelectedIndex = 20 - value
            Else
                ' Out-of-range values fall back to index 0, entry "10".
                Combo1.SelectedIndex = 0
            End If
            cmdSetup.Enabled = True
        Else
            ' Setup stays disabled after a failed read because it was disabled above.
            MsgBox("Printer not responding")
            Combo1.SelectedIndex = -1
            Combo1.Text = ""
        End If
        AddHandler Combo1.SelectedIndexChanged, AddressOf Combo1_SelectedIndexChanged
        cmdGet.Enabled = True
    End Sub

    Private Sub cmdSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetup.Click
        Dim setupval As Integer

        cmdGet.Enabled = False
        cmdSetup.Enabled = False
        ' Adding 10 undoes Get's shift, so entry "-3" sends 7 and entry "10" sends 20.
        setupval = Val(Combo1.Text) + 10
        If PRINTER_MNTW_HeatRank(setupval) = True Then
            HeatRank = Val(Combo1.Text) + 10
        Else
            MsgBox("Printer not responding")
        End If
        cmdGet.Enabled = True
        cmdSetup.Enabled = True
    End Sub

    Private Sub frmSetupHeatRank_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short

        RemoveHandler Combo1.SelectedIndexChanged, AddressOf Combo1_SelectedIndexChanged

        Me.Text = Title
        With Combo1
            ' Fills 21 entries, where index k holds 10 - k; Get's index mapping relies on this
            ' order.
            For i = 10 To -10 Step -1
                Combo1.Items.Add(CStr(i))
            Next i
        End With

        Combo1.Text = ""

        AddHandler Combo1.SelectedIndexChanged, AddressOf Combo1_SelectedIndexChanged

        cmdSetup.Enabled = False
    End Sub


    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        If Combo1.Text.Length > 0 Then
            cmdSetup.Enabled = True
        End If
    End Sub
End Class
