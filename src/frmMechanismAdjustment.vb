''' <summary>
''' Reads, edits, stores and sends two printer mechanism offsets, print position and cutting
''' position, shown in millimetres. cmdGet queries the vertical resolution and the raw adjustment
''' replies and converts dots to millimetres; cmdSetup converts the stored values back to dots and
''' writes them to the printer. The PrintPos and CuttingPos fields are the shared state. They change
''' only when a spin box is left or Enter is pressed in it, or on Get or Open, and Setup and Save
''' use the fields, not the boxes. Focus handlers swap the illustration and colour the label of the
''' field being edited.
''' </summary>
Friend Class frmMechanismAdjustment

    Const Title As String = "Mechanism Adjustment"
    Const File_Extension As String = "adj"
    ''' <summary>
    ''' Offsets in millimetres. FormatPrintPos and FormatCuttingPos clamp them to the range -10 to
    ''' 10.
    ''' </summary>
    Dim PrintPos As Single
    Dim CuttingPos As Single
    ''' <summary>
    ''' Both conversions treat ResolutionV as dots per inch, hence the factor 25.4.
    ''' </summary>
    Dim ResolutionV As Integer
    Dim ResolutionH As Integer

    Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        '! 機器はHからVに変わっても同じ値を返すため、 H,Vの取り違えはチェックできない!!!

        ResolutionH = Cx2Stat.CvGetResolutionH(GetCvPort.CvPort)
        ' A negative return from the status call counts as no reply.
        If ResolutionH < 0 Then GoTo PrinterError

        ResolutionV = Cx2Stat.CvGetResolutionV(GetCvPort.CvPort)
        If ResolutionV < 0 Then GoTo PrinterError

        Dim PA As Single = 0
        Dim CP As Single = 0

        Dim result As String = PRINTER_MNTR_PrintPosAdj()
        ' The reply must start with the PPA tag. Val then parses the next four characters, so a
        ' reply such as PPA0012 gives 12 dots.
        If Microsoft.VisualBasic.Left(result, 3) = "PPA" Then
            PA = Val(Mid(result, 4, 4))
        Else
            GoTo PrinterError
        End If

        result = PRINTER_MNTR_CutPosAdj()
        If Microsoft.VisualBasic.Left(result, 3) = "CPA" Then
            CP = Val(Mid(result, 4, 4))
        Else
            GoTo PrinterError
        End If

        ' Dots to millimetres rounded to one decimal, for example 12 dots at 203 gives 12 / 203 *
        ' 25.4 = 1.501, shown as 1.5.
        PrintPos = Math.Round(PA / ResolutionV * 25.4, 1)
        CuttingPos = Math.Round(CP / ResolutionV * 25.4, 1)

        NumericUpDownPrintPos.Value = PrintPos
        NumericUpDownCuttingPos.Value = CuttingPos
        Exit Sub

' On failure only the boxes are reset to 0. The fields keep their earlier values, so a later Setup
' or Save still uses them.
PrinterError:
        MsgBox("Printer not responding")
        NumericUpDownPrintPos.Value = 0
        NumericUpDownCuttingPos.Value = 0
    End Sub

    Private Sub cmdSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetup.Click
        Dim PA As Short
        Dim CA As Short
        Dim TA As Short

        ResolutionH = Cx2Stat.CvGetResolutionH(GetCvPort.CvPort)
        If ResolutionH < 0 Then GoTo PrinterError

        ResolutionV = Cx2Stat.CvGetResolutionV(GetCvPort.CvPort)
        If ResolutionV < 0 Then GoTo PrinterError

        '設定値
        PA = Math.Round(PrintPos / 25.4 * ResolutionV, 0)
        ' This reverses the Get conversion and rounds to whole dots, for example 1.5 mm at 203
        ' gives 1.5 / 25.4 * 203 = 11.99, sent as 12.
        CA = Math.Round(CuttingPos / 25.4 * ResolutionV, 0)
        ' Index 0 gives 24 and each step lowers the value by 4, so the default index 6 gives 0.
        TA = 24 - ComboBox_CenterPos.SelectedIndex * 4

        ''[input CXII-PPA]
        '印字位置調整
        If PRINTER_MNTW_PrintPosAdj(PA) = False Then GoTo PrinterError
        ''[input CXII-CPA]
        '搬送位置調整
        If PRINTER_MNTW_CutPosAdj(CA) = False Then GoTo PrinterError

        ' Jumping past the error label keeps the message from showing on success.
        GoTo ExitSub
PrinterError:

        MsgBox("Printer not responding")
ExitSub:
    End Sub

    Private Sub frmMechanismAdjustment_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Me.Text = Title

        ' The fields start at 0, so Setup before any Get or Open sends zero offsets.
        PrintPos = 0
        CuttingPos = 0

        NumericUpDownPrintPos.Value = PrintPos
        NumericUpDownCuttingPos.Value = CuttingPos

        ' Index 6 maps to a centre value of 0 in cmdSetup.
        ComboBox_CenterPos.SelectedIndex = 6
        'defaultが6で0.00

        NoSelect()

    End Sub

    Private Sub NumericUpDownPrintPos_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownPrintPos.GotFocus
        PrintPosSelect()
    End Sub

    Private Sub NumericUpDownCuttingPos_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownCuttingPos.GotFocus
        CuttingPosSelect()
    End Sub

    Private Sub ComboBox_CenterPos_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_CenterPos.GotFocus
        CenterPosSelect()
    End Sub

    Private Sub NumericUpDownPrintPos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownPrintPos.Leave
        FormatPrintPos()
        NoSelect()
    End Sub

    Private Sub NumericUpDownCuttingPos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownCuttingPos.Leave
        FormatCuttingPos()
        NoSelect()
    End Sub

    Private Sub ComboBox_CenterPos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_CenterPos.Leave
        NoSelect()
    End Sub

    Private Sub NoSelect()

        ' This guards against an empty image list. The Select methods index images 1 to 3
        ' directly, so those need at least four images.
        If ImageList1.Images.Count > 0 Then
            Picture1.Image = ImageList1.Images.Item(0)
            Label_PrintPos.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0)
            Label_CuttingPos.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0)
            Label_CenterPos.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0)
        End If

    End Sub

    Private Sub PrintPosSelect()

        Picture1.Image = ImageList1.Images.Item(1)
        ' OLE colours are in BGR order, so &HFF0000 is blue; &H0 in NoSelect restores black.
        Label_PrintPos.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

    End Sub

    Private Sub CuttingPosSelect()

        Picture1.Image = ImageList1.Images.Item(2)
        Label_CuttingPos.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

    End Sub

    Private Sub CenterPosSelect()

        Picture1.Image = ImageList1.Images.Item(3)
        Label_CenterPos.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)

    End Sub

    Private Sub NumericUpDownPrintPos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumericUpDownPrintPos.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Enter commits the value the same way leaving the box does. Setting the key to 0 marks
        ' the event handled, so the keystroke goes no further.
        If KeyAscii = 13 Then
            FormatPrintPos()
            KeyAscii = 0
        End If

        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub


    Private Sub NumericUpDownCuttingPos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumericUpDownCuttingPos.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        If KeyAscii = 13 Then
            FormatCuttingPos()
            KeyAscii = 0
        End If
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If

    End Sub
    Private Sub FormatPrintPos()

        PrintPos = NumericUpDownPrintPos.Value
        ' This clamps to plus or minus 10 mm, for example 12.3 becomes 10, and writes the result
        ' back so the box and the field agree.
        If PrintPos > 10 Then
            PrintPos = 10
        End If
        If PrintPos < -10 Then
            PrintPos = -10
        End If

        NumericUpDownPrintPos.Value = PrintPos

    End Sub
    Private Sub FormatCuttingPos()

        CuttingPos = NumericUpDownCuttingPos.Value
        ' Same clamp as for the print position.
        If CuttingPos > 10 Then
            CuttingPos = 10
        End If
        If CuttingPos < -10 Then
            CuttingPos = -10
        End If

        NumericUpDownCuttingPos.Value = CuttingPos
    End Sub

    Private Sub cmdOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpen.Click
        Dim FileName As String
        ' Any dialog or file error jumps to the handler, which also closes file number 1.
        On Error GoTo FileOpenError
        With OpenFileDialog1
            .Title = "Open"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*." & File_Extension & "|" & "*." & File_Extension
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                FileName = OpenFileDialog1.FileName
                If FileName = "" Then
                    Return
                End If
            Else
                Return
            End If
        End With

        Dim FileStruct As FNStructType = Nothing
        ParseFileName(FileName, FileStruct)
        With FileStruct
            ' The file is read only when its parsed type is the adj extension. The folder is
            ' remembered as the next start folder in any case.
            If .Type = File_Extension Then
                If FileExists(FileName) = True Then
                    ' The binary layout is two Singles of four bytes each, print position first,
                    ' in the order cmdSave writes them.
                    FileOpen(1, FileName, OpenMode.Binary)
                    FileGet(1, PrintPos)
                    FileGet(1, CuttingPos)
                    FileClose(1)
                End If
            End If
            FilePath2 = .path
        End With
        ' If nothing was read, the boxes show the fields' previous values.
        NumericUpDownPrintPos.Value = PrintPos
        NumericUpDownCuttingPos.Value = CuttingPos
        Exit Sub

FileOpenError:
        MsgBox("FileOpen Error", MsgBoxStyle.OkOnly, "DS2-Tools")
        FileClose(1)

    End Sub

    Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
        Dim FileName As String
        On Error GoTo FileSaveError
        With SaveFileDialog1
            .Title = "Save"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*." & File_Extension & "|" & "*." & File_Extension
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                FileName = SaveFileDialog1.FileName
                If FileName = "" Then Exit Sub
            Else
                Exit Sub
            End If
        End With

        Dim FileStruct As FNStructType = Nothing
        ParseFileName(FileName, FileStruct)

        With FileStruct
            If .Type = File_Extension Then
                ' The fields are written, not the boxes, so an edit that has not been committed by
                ' leaving the box or pressing Enter is not saved. An existing file is opened in
                ' place, so bytes past the first eight remain.
                FileOpen(1, FileName, OpenMode.Binary)
                FilePut(1, PrintPos)
                FilePut(1, CuttingPos)
                FileClose(1)
            End If
            FilePath2 = .path
        End With
        Exit Sub

FileSaveError:
        MsgBox("FileOpen Error", MsgBoxStyle.OkOnly, "DS2-Tools")
        FileClose(1)
    End Sub

End Class
