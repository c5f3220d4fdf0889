' Fills Combo1 with GetCvPort's printer names on load, and on Command1 click stores the chosen
' position in GetCvPort.Printeridx and closes.
Option Strict Off
Option Explicit On
Friend Class frmPortSetting
    Inherits System.Windows.Forms.Form

    Const Title As String = "Port Setting"

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Combo positions match PrinterName indices; with no entries this stores -1.
        GetCvPort.Printeridx = Combo1.SelectedIndex

        Me.Close()

    End Sub

    Private Sub frmPortSetting_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short

        Combo1.Items.Clear()

        With Me.Combo1
            ' When PrinterNum is 0 the range is 0 to -1, so nothing is added.
            For i = 0 To CShort(GetCvPort.PrinterNum - 1)
                .Items.Add(GetCvPort.PrinterName(i))
            Next i
            If GetCvPort.PrinterNum > 0 Then .SelectedIndex = 0
        End With

    End Sub
End Class
