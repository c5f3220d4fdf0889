Option Strict Off
Option Explicit On
''' <summary>
''' DevTool: reads and writes the panel position, shown in tenths as 0.0.
''' </summary>
Friend Class frmSetupPanelPos

    Private Const Title As String = "Setup of Panel Position"

    Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        Dim rec As CX2Protocol.PanelPosRec
        Dim s As String
        s = PRINTER_MNT_RD_PanelPosition()
        If s = "" Then
            MsgBox("Printer not responding")
        Else
            rec.Parse(s)
            txtPanelPos.Text = (rec.m_pps / 10).ToString("0.0")
        End If
    End Sub

    Private Sub cmdSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetup.Click
        If PRINTER_MNT_WT_PanelPosition(Val(txtPanelPos.Text)) = False Then
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub frmSetupPanelPos_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
    End Sub
End Class
