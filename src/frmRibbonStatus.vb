' Reads the printer's media state on button press and shows it in the form's text boxes. It uses
' the Cv* calls on CvPort for media size, media counter, lot number and packed colour offsets, in
' that order. Each value becomes "Error" when its call reports failure.
Option Strict Off
Option Explicit On
Friend Class frmRibbonStatus

    Private Const Title As String = "Ribbon Status"

    Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        Dim c As Integer
        Dim y, m, cy As Byte
        Dim len As Integer
        Dim buf2 As String = New String(vbNullChar, 255)
        Dim mt As Integer
        Dim i As Integer
        Dim OPoff As Byte
        Dim s As String = New String(vbNullChar, 255)

        txtMediaSize.Text = ""

        ' Repaints now so the cleared size box shows before the calls below run.
        Me.Update()

        len = CvGetMedia(CvPort, s)
        If (len > 0) Then
            ' Parses all but the last returned character, so a reply of length 4 starting "301"
            ' yields 301 and shows "6x4".
            i = CInt(Val(Strings.Left(s, len - 1)))
            Select Case i
                Case 200 : txtMediaSize.Text = "5x3.5"
                Case 301 : txtMediaSize.Text = "6x4"
                Case 210 : txtMediaSize.Text = "5x7"
                Case 310 : txtMediaSize.Text = "6x8"
                Case 400 : txtMediaSize.Text = "6x9"
                Case 500 : txtMediaSize.Text = "8x10"
                Case 510 : txtMediaSize.Text = "8x12"
                Case 0 : txtMediaSize.Text = "Nothing" 'メディアなし
                Case Else
                    txtMediaSize.Text = "Unknown"
            End Select
        Else
            txtMediaSize.Text = "Error"
        End If

        c = CvGetMediaCounter(CvPort)
        Try
            If c >= 0 Then
                txtRibbonCounter.Text = CStr(c)
            Else
                txtRibbonCounter.Text = "Error"
            End If

            len = CvGetMediaLotNo(CvPort, buf2)
            ' The lot number must begin with "ML". Mid drops that prefix and the final two
            ' characters, so len 10 keeps characters 3 to 8. A len of 2 or 3 gives Mid a negative
            ' length, which throws and lands in the Catch.
            If (len >= 2 And Strings.Left(buf2, 2) = "ML") Then
                txtRibbonLotNo.Text = Mid(buf2, 3, len - 4)
            Else
                txtRibbonLotNo.Text = "Error"
            End If

            mt = CvGetMediaColorOffset(CvPort)
            ' Four bytes are packed with yellow highest and OP lowest, each stored plus 10. For
            ' example, &H0A0B090C shows 0, 1, -1 and 2.
            If (mt <> -1) Then
                y = CByte((mt \ &H1000000) And &HFF)
                m = CByte((mt \ &H10000) And &HFF)
                cy = CByte((mt \ &H100) And &HFF)
                OPoff = CByte(mt And &HFF)
                txtOffsetYellow.Text = CStr(y - 10)
                txtOffsetMagenta.Text = CStr(m - 10)
                txtOffsetCyan.Text = CStr(cy - 10)
                txtOffsetOP.Text = CStr(OPoff - 10)
            Else
                txtOffsetYellow.Text = "Error"
                txtOffsetMagenta.Text = "Error"
                txtOffsetCyan.Text = "Error"
                txtOffsetOP.Text = "Error"
            End If
        Catch ex As Exception
            txtRibbonCounter.Text = "Unknown"
            txtRibbonLotNo.Text = "Unknown"
            txtOffsetYellow.Text = "Unknown"
            txtOffsetMagenta.Text = "Unknown"
            txtOffsetCyan.Text = "Unknown"
            txtOffsetOP.Text = "Unknown"
        End Try
    End Sub

    Private Sub frmRibbonStatus_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
    End Sub

End Class
