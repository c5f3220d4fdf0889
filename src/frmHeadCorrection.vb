''' <summary>
''' Lets an operator read and write a printer's head settings and correction tables through paired
''' buttons. One button of each pair sends a field's value with a PRINTER_MNTW_ call, and the other
''' fills the field from a PRINTER_MNTR_ or PRINTER_INFO_ call. Writes report failure when the call
''' returns False. Reads treat an empty reply, or one without its expected tag, as no response, and
''' cut numbers out of fixed positions in the reply text. Table data moves between the printer and
''' .drd, .hcd or .dcd files, and FilePath2 is the shared starting folder for every file dialog
''' here; only a successful send updates it.
''' </summary>
Public Class frmHeadCorrection

    ''' <summary>
    ''' Blanks every input field and enables the set-up button, so a field shows a value only after
    ''' it has been read from the printer or typed.
    ''' </summary>
    Private Sub frmHeadCorrection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmdSetUp.Enabled = True
        txtProductName.Text = ""
        txtLotNo.Text = ""
        txtHeadSerial.Text = ""

        txtResist.Text = ""
        txtResRnk.Text = ""
        txtHeatElemNum.Text = ""

        txtCorBas300.Text = ""
        txtCorBas600.Text = ""
        txtCorBas610.Text = ""

        txtExtCor300_1.Text = ""
        txtExtCor600_1.Text = ""
        txtExtCor610_1.Text = ""
        txtExtCor300_2.Text = ""
        txtExtCor600_2.Text = ""
        txtExtCor610_2.Text = ""

        txtHeadVer.Text = ""

    End Sub


    ''' <summary>
    ''' The product name is sent exactly as typed; an empty field is passed through unchanged.
    ''' </summary>
    Private Sub cmdSetUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetUp.Click
        If PRINTER_MNTW_ProductName(txtProductName.Text) = False Then
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub cmdGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGet.Click
        Dim Temp As String

        ' An empty reply is the only failure signal here; any other text is shown.
        Temp = PRINTER_INFO_ProductName()
        If Temp = "" Then
            MsgBox("Printer not responding")
            txtProductName.Text = ""
        Else
            ' Carriage returns are replaced by null characters rather than removed, so the shown
            ' text keeps the reply's length.
            txtProductName.Text = Replace(Temp, vbCr, vbNullChar)
        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The lot number is sent as typed, with the same failure handling as the product name.
        If PRINTER_MNTW_HeadLotNo(txtLotNo.Text) = False Then
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim Temp As String

        ' Same read pattern as the product name: empty means no reply, and carriage returns become
        ' null characters.
        Temp = PRINTER_INFO_HeadLotNo()
        If Temp = "" Then
            MsgBox("Printer not responding")
            txtLotNo.Text = ""
        Else
            txtLotNo.Text = Replace(Temp, vbCr, vbNullChar)
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The head serial is sent as typed; only a False result is reported.
        If PRINTER_MNTW_HeadSerial(txtHeadSerial.Text) = False Then
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Temp As String

        Temp = PRINTER_INFO_HeadSerialNo()
        If Temp = "" Then
            MsgBox("Printer not responding")
            txtHeadSerial.Text = ""
        Else
            txtHeadSerial.Text = Replace(Temp, vbCr, vbNullChar)
        End If

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Val reads only the leading number, so "4000abc" sends 4000 and blank text sends 0. The
        ' Leave handler below clamps the field to 3600–4400 when focus leaves it. On success the
        ' same number is also stored in the shared HeadRank.
        If PRINTER_MNTW_HeadResistance(Val(txtResist.Text)) = True Then
            HeadRank = Val(txtResist.Text)
        Else
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim Temp As String

        Temp = PRINTER_MNTR_HeadResistance()
        ' A valid reply starts with "RES". The value comes from characters 5 to 8, skipping the
        ' fourth, so "RES=4012" yields 4012. A failed read also clears the field.
        If Mid(Temp, 1, 3) = "RES" Then
            txtResist.Text = Val(Mid(Temp, 5, 4))
        Else
            MsgBox("Printer not responding")
            txtResist.Text = ""
        End If
    End Sub

    Private Sub txtResist_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResist.Leave
        ' Clamps the typed resistance into 3600–4400. Text that Val cannot read counts as 0 and
        ' becomes 3600, and 5000 becomes 4400.
        If Val(txtResist.Text) < 3600 Then
            txtResist.Text = 3600
        ElseIf Val(txtResist.Text) > 4400 Then
            txtResist.Text = 4400
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' The rank is read with Val and is clamped to -999..0 by txtResRnk_Leave. On success
        ' HeadRank takes this rank value.
        If PRINTER_MNTW_HeadResistanceRank(Val(txtResRnk.Text)) = True Then
            HeadRank = Val(txtResRnk.Text)
        Else
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim Temp As String

        Temp = PRINTER_MNTR_HeadResistanceRank()
        ' The reply must start with "RER". Up to eight characters from position 5 are read, which
        ' leaves room for a minus sign, so "RER=-120" gives -120.
        If Mid(Temp, 1, 3) = "RER" Then
            txtResRnk.Text = Val(Mid(Temp, 5, 8))
        Else
            MsgBox("Printer not responding")
            txtResRnk.Text = ""
        End If
    End Sub

    Private Sub txtResRnk_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResRnk.Leave
        ' Keeps the rank between -999 and 0: 5 becomes 0, -1500 becomes -999, and unreadable text
        ' becomes 0.
        If Val(txtResRnk.Text) < -999 Then
            txtResRnk.Text = -999
        ElseIf Val(txtResRnk.Text) > 0 Then
            txtResRnk.Text = 0
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The element count goes through Val with no clamp. On success HeadRank is set to this
        ' count as well.
        If PRINTER_MNTW_HElementNum(Val(txtHeatElemNum.Text)) = True Then
            HeadRank = Val(txtHeatElemNum.Text)
        Else
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim Temp As String

        Temp = PRINTER_MNTR_HElementNum()
        ' Tag "HEN", with the value in characters 5 to 8, the same layout as the resistance reply.
        If Mid(Temp, 1, 3) = "HEN" Then
            txtHeatElemNum.Text = Val(Mid(Temp, 5, 4))
        Else
            MsgBox("Printer not responding")
            txtHeatElemNum.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Sends a dot resistance (.drd) file to the printer by its path; the dialog only picks the
    ''' path, and this handler never opens the file itself.
    ''' </summary>
    Private Sub cmdDRDWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDRDWrite.Click

        Dim PathFileName As String
        Dim FnStruct As FNStructType

        ' Any runtime error from here on jumps to FILE_ERR, which reports a file error and closes
        ' file number 1.
        On Error GoTo FILE_ERR

        ' OpenFileDialog1 is shared by the send handlers, so each one sets the title, folder, name
        ' and filter again before showing it.
        With OpenFileDialog1
            .Title = "Write data"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.drd|*.drd"

            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                PathFileName = .FileName
                ' An OK result with an empty name is treated like a cancel.
                If PathFileName = "" Then Exit Sub
            Else
                Exit Sub
            End If
        End With

        ' ParseFileName splits the path into FnStruct, and its path part becomes the next starting
        ' folder only if the send succeeds.
        ParseFileName(PathFileName, FnStruct)

        ' The status text is added and the form repainted before the printer call, because the
        ' call runs on the UI thread and nothing repaints until it returns. The status is removed
        ' after both a True and a False result.
        frmMain.StatusStrip1.Items.Add("SENDING!")
        frmMain.StatusStrip1.Update()
        Me.Update()

        If PRINTER_MNTW_DotResistanceData(PathFileName) = True Then
            FilePath2 = FnStruct.path
        Else
            MsgBox("Printer not responding")

        End If

        frmMain.StatusStrip1.Items.Clear()
        Exit Sub

FILE_ERR:
        MsgBox("FileOpen Error", , "DS2-Tools")
        FileClose(1)

    End Sub

    ''' <summary>
    ''' Reads dot resistance data from the printer and saves it to the chosen .drd file as
    ''' comma-separated 16-bit decimal values.
    ''' </summary>
    Private Sub cmdDRDLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDRDLoad.Click

        Dim PathFileName As String
        ' A save dialog is used because the chosen file is the destination.
        Dim FS As New SaveFileDialog
        ' ReadData(8192) has 8193 elements, and ReadData.Length passes that count as the buffer
        ' size.
        Dim ReadData(8192) As Byte
        Dim GetLen As Integer
        Dim temp As UShort
        Dim i As Integer


        On Error GoTo FILE_ERR
        With FS
            .Title = "Select Dot Resistance Data File"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.drd|*.drd"
            .RestoreDirectory = True
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                PathFileName = .FileName
            Else
                .Dispose()
                Exit Sub
            End If
        End With
        FS.Dispose()

        frmMain.StatusStrip1.Items.Add("LOADING...")
        frmMain.StatusStrip1.Update()
        Me.Update()

        ' The file is created, replacing any existing one, before the printer is asked, so a
        ' failed read leaves an empty file.
        Dim writeFS As New System.IO.StreamWriter(PathFileName, False, System.Text.Encoding.GetEncoding("Shift_JIS"))

        ' A negative GetLen means failure; otherwise it is the number of bytes filled.
        GetLen = PRINTER_MNTR_DotResistanceData(ReadData, ReadData.Length)

        If GetLen >= 0 Then
            i = 0
            While (i < GetLen)
                ' Each byte pair is a little-endian 16-bit value: bytes 0x34 then 0x12 give
                ' 0x1234, which is written as 4660.
                temp = ReadData(i) + ReadData(i + 1) * 256
                writeFS.Write(temp)
                i += 2
                ' Commas go only between values, so there is no trailing comma; GetLen 6 gives
                ' three values and two commas.
                If i < GetLen Then
                    writeFS.Write(Chr(&H2C))
                End If
            End While
        Else
            MsgBox("Printer not responding")
        End If
        writeFS.Close()

        frmMain.StatusStrip1.Items.Clear()
        Exit Sub

FILE_ERR:
        MsgBox("FileOpen Error", , "DS2-Tools")
        ' writeFS is in scope here because a Dim covers the whole procedure. It is Nothing when
        ' the error came before the writer was created.
        If writeFS IsNot Nothing Then writeFS.Close()
        FileClose(1)

    End Sub

    ''' <summary>
    ''' Sends a head correction (.hcd) file by path, following the same flow as the dot resistance
    ''' send.
    ''' </summary>
    Private Sub cmdHCDWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHCDWrite.Click

        Dim PathFileName As String
        Dim FnStruct As FNStructType

        On Error GoTo FILE_ERR

        With OpenFileDialog1
            .Title = "Write data"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.hcd|*.hcd"

            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                PathFileName = .FileName
                If PathFileName = "" Then Exit Sub
            Else
                Exit Sub
            End If
        End With

        ParseFileName(PathFileName, FnStruct)

        frmMain.StatusStrip1.Items.Add("SENDING!")
        frmMain.StatusStrip1.Update()
        Me.Update()

        If PRINTER_MNTW_HeadCorrectionData(PathFileName) = True Then
            FilePath2 = FnStruct.path
        Else
            MsgBox("Printer not responding")

        End If

        frmMain.StatusStrip1.Items.Clear()
        Exit Sub

FILE_ERR:
        MsgBox("FileOpen Error", , "DS2-Tools")
        FileClose(1)

    End Sub

    ''' <summary>
    ''' Reads head correction data page by page and saves each page as one line of comma-separated
    ''' byte values.
    ''' </summary>
    Private Sub cmdHCDLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHCDLoad.Click

        Dim PathFileName As String
        Dim FS As New SaveFileDialog
        Dim ReadData(8192) As Byte
        Dim pageNum As Integer
        Dim GetLen As Integer
        Dim line As Integer


        On Error GoTo FILE_ERR
        With FS
            .Title = "Select Head Correctin Data File"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.hcd|*.hcd"
            .RestoreDirectory = True
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                PathFileName = .FileName
            Else
                .Dispose()
                Exit Sub
            End If
        End With
        FS.Dispose()

        frmMain.StatusStrip1.Items.Add("LOADING...")
        frmMain.StatusStrip1.Update()
        Me.Update()

        Dim writeFS As New System.IO.StreamWriter(PathFileName, False, System.Text.Encoding.GetEncoding("Shift_JIS"))

        pageNum = 0
        ' Pages 0 through 5 are requested, six in all. Each call reuses the same buffer, and only
        ' its first GetLen bytes are written.
        Do
            GetLen = PRINTER_MNTR_HeadCorrectionData(pageNum, ReadData, ReadData.Length)

            If GetLen < 0 Then
                MsgBox("Printer not responding")
                Exit Do
            End If

            line = 0
            While (line < GetLen)
                ' Each byte is written as decimal text, so bytes 1, 2 and 255 become "1,2,255".
                writeFS.Write(ReadData(line))
                line += 1
                If line < GetLen Then
                    writeFS.Write(Chr(&H2C))
                End If
            End While

            ' Every page ends with CRLF, so a page that returns zero bytes still gives an empty
            ' line, and line n of the file holds page n-1.
            writeFS.Write(vbCrLf)

            pageNum += 1
        Loop Until pageNum > 5

        writeFS.Close()

        frmMain.StatusStrip1.Items.Clear()

        Exit Sub

FILE_ERR:
        MsgBox("FileOpen Error", , "DS2-Tools")
        If writeFS IsNot Nothing Then writeFS.Close()
        FileClose(1)

    End Sub

    ''' <summary>
    ''' Sends a distorted correction (.dcd) file by path, following the same flow as the other
    ''' sends.
    ''' </summary>
    Private Sub cmdDCDWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim PathFileName As String
        Dim FnStruct As FNStructType

        On Error GoTo FILE_ERR

        With OpenFileDialog1
            .Title = "Write data"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.dcd|*.dcd"

            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                PathFileName = .FileName
                If PathFileName = "" Then Exit Sub
            Else
                Exit Sub
            End If
        End With

        ParseFileName(PathFileName, FnStruct)

        frmMain.StatusStrip1.Items.Add("SENDING!")
        frmMain.StatusStrip1.Update()
        Me.Update()

        If PRINTER_MNTW_DistortedCorrectionData(PathFileName) = True Then
            FilePath2 = FnStruct.path
        Else
            MsgBox("Printer not responding")
        End If

        frmMain.StatusStrip1.Items.Clear()

        Exit Sub

FILE_ERR:
        MsgBox("FileOpen Error", , "DS2-Tools")
        FileClose(1)

    End Sub

    ''' <summary>
    ''' Saves distorted correction data in the same way as the head correction read, but only for
    ''' pages 0 to 2, which gives three lines.
    ''' </summary>
    Private Sub cmdDCDLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim PathFileName As String
        Dim FS As New SaveFileDialog
        Dim ReadData(8192) As Byte
        Dim pageNum As Integer
        Dim GetLen As Integer
        Dim line As Integer


        On Error GoTo FILE_ERR
        With FS
            .Title = "Select Distorted Correction Data File"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.dcd|*.dcd"
            .RestoreDirectory = True
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                PathFileName = .FileName
            Else
                .Dispose()
                Exit Sub
            End If
        End With
        FS.Dispose()

        frmMain.StatusStrip1.Items.Add("LOADING...")
        frmMain.StatusStrip1.Update()
        Me.Update()

        Dim writeFS As New System.IO.StreamWriter(PathFileName, False, System.Text.Encoding.GetEncoding("Shift_JIS"))

        pageNum = 0
        Do
            GetLen = PRINTER_MNTR_DistortedCorrectionData(pageNum, ReadData, ReadData.Length)

            ' As in the HCD read, a failed page stops the loop, and the pages already written
            ' stay in the file.
            If GetLen < 0 Then
                MsgBox("Printer not responding")
                Exit Do
            End If

            line = 0
            While (line < GetLen)
                writeFS.Write(ReadData(line))
                line += 1
                If line < GetLen Then
                    writeFS.Write(Chr(&H2C))
                End If
            End While

            writeFS.Write(vbCrLf)

            pageNum += 1
        Loop Until pageNum > 2

        writeFS.Close()

        frmMain.StatusStrip1.Items.Clear()

        Exit Sub

FILE_ERR:
        MsgBox("FileOpen Error", , "DS2-Tools")
        If writeFS IsNot Nothing Then writeFS.Close()
        FileClose(1)

    End Sub

    ''' <summary>
    ''' Sends the three base correction values for keys 300, 600 and 610.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim cor300 As Integer
        Dim cor600 As Integer
        Dim cor610 As Integer

        Try
            ' Convert.ToInt32 throws on empty or non-integer text such as "1.5", and the Catch
            ' reports it before anything is sent.
            cor300 = Convert.ToInt32(txtCorBas300.Text)
            cor600 = Convert.ToInt32(txtCorBas600.Text)
            cor610 = Convert.ToInt32(txtCorBas610.Text)

        Catch Excp As Exception
            MsgBox("Values are empty, or invalid values.")
            Exit Sub
        End Try

        ' All three values are checked before the first send, so any negative input means nothing
        ' is sent.
        If (cor300 < 0) Or (cor600 < 0) Or (cor610 < 0) Then
            MsgBox("Invalid values.")
            Exit Sub
        End If

        ' Sends in the order 300, 600, 610 and stops at the first failure; values already sent
        ' stay on the printer.
        If PRINTER_MNTW_HeadRegistCor(300, cor300) = False Then
            MsgBox("Printer not responding")
        ElseIf PRINTER_MNTW_HeadRegistCor(600, cor600) = False Then
            MsgBox("Printer not responding")
        ElseIf PRINTER_MNTW_HeadRegistCor(610, cor610) = False Then
            MsgBox("Printer not responding")
        End If

    End Sub

    ''' <summary>
    ''' Reads the three base correction values back into their fields.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Temp As String

        ' The fields are cleared first, so after a failed read every field not yet read stays
        ' empty.
        txtCorBas300.Text = ""
        txtCorBas600.Text = ""
        txtCorBas610.Text = ""

        Temp = PRINTER_MNTR_HeadRegistCor(300)
        If Temp <> "" Then
            ' IndexOf is zero-based and Mid is one-based, so IndexOf + 5 points at the first
            ' character after "COR-". For "xxCOR-0123", IndexOf gives 2, Mid starts at 7 and takes
            ' "0123", and the field shows 123.
            txtCorBas300.Text = Convert.ToInt32(Mid(Temp, Temp.IndexOf("COR-") + 5, 4))
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

        Temp = PRINTER_MNTR_HeadRegistCor(600)
        If Temp <> "" Then
            txtCorBas600.Text = Convert.ToInt32(Mid(Temp, Temp.IndexOf("COR-") + 5, 4))
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

        Temp = PRINTER_MNTR_HeadRegistCor(610)
        If Temp <> "" Then
            txtCorBas610.Text = Convert.ToInt32(Mid(Temp, Temp.IndexOf("COR-") + 5, 4))
        Else
            MsgBox("Printer not responding")
        End If


    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Sends the version that Val reads from the field; success shows no message.
        If PRINTER_MNTW_HeadInformationVersion(Val(txtHeadVer.Text)) = True Then
        Else
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim Temp As String

        Temp = PRINTER_MNTR_HeadInformationVersion()
        ' The reply is tagged "VER", with the value in characters 5 to 8. Unlike the other numeric
        ' reads, a failure leaves the field's old text in place.
        If Mid(Temp, 1, 3) = "VER" Then
            txtHeadVer.Text = Val(Mid(Temp, 5, 4))
        Else
            MsgBox("Printer not responding")
        End If
    End Sub

    ''' <summary>
    ''' Reads both extended correction sets, CE1 then CE2, each for 300, 600 and 610, and stops at
    ''' the first empty reply.
    ''' </summary>
    Private Sub Button_ExtGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ExtGet.Click
        Dim Temp As String

        ' All six fields are cleared first, so a read that stops part way leaves the later fields
        ' empty.
        txtExtCor300_1.Text = ""
        txtExtCor300_2.Text = ""
        txtExtCor600_1.Text = ""
        txtExtCor600_2.Text = ""
        txtExtCor610_1.Text = ""
        txtExtCor610_2.Text = ""


        Temp = PRINTER_MNTR_HeadRegistExt1Cor(300)
        If Temp <> "" Then
            ' Uses the same position rule as the base read, but with the "CE1-" tag: the four
            ' characters after it.
            txtExtCor300_1.Text = Convert.ToInt32(Mid(Temp, Temp.IndexOf("CE1-") + 5, 4))
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

        Temp = PRINTER_MNTR_HeadRegistExt1Cor(600)
        If Temp <> "" Then
            txtExtCor600_1.Text = Convert.ToInt32(Mid(Temp, Temp.IndexOf("CE1-") + 5, 4))
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

        Temp = PRINTER_MNTR_HeadRegistExt1Cor(610)
        If Temp <> "" Then
            txtExtCor610_1.Text = Convert.ToInt32(Mid(Temp, Temp.IndexOf("CE1-") + 5, 4))
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If


        Temp = PRINTER_MNTR_HeadRegistExt2Cor(300)
        If Temp <> "" Then
            ' For the CE2 values, a reply whose four characters are not an integer shows 1000
            ' instead of raising an error. An empty reply still stops the read.
            Try
                txtExtCor300_2.Text = Convert.ToInt32(Mid(Temp, Temp.IndexOf("CE2-") + 5, 4))
            Catch Excp As Exception
                txtExtCor300_2.Text = 1000
            End Try
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

        Temp = PRINTER_MNTR_HeadRegistExt2Cor(600)
        If Temp <> "" Then
            Try
                txtExtCor600_2.Text = Convert.ToInt32(Mid(Temp, Temp.IndexOf("CE2-") + 5, 4))
            Catch Excp As Exception
                txtExtCor600_2.Text = 1000
            End Try
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

        Temp = PRINTER_MNTR_HeadRegistExt2Cor(610)
        If Temp <> "" Then
            Try
                txtExtCor610_2.Text = Convert.ToInt32(Mid(Temp, Temp.IndexOf("CE2-") + 5, 4))
            Catch Excp As Exception
                txtExtCor610_2.Text = 1000
            End Try
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Writes both extended correction sets, but only after all six values have been checked.
    ''' </summary>
    Private Sub Button_ExtSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ExtSet.Click
        Dim p1_300 As Integer
        Dim p2_300 As Integer
        Dim p1_600 As Integer
        Dim p2_600 As Integer
        Dim p1_610 As Integer
        Dim p2_610 As Integer

        ' PRM1 and PRM2 are validated separately so the message names the failing set. Nothing is
        ' sent unless all six values are non-negative integers.
        Try
            p1_300 = Convert.ToInt32(txtExtCor300_1.Text)
            p1_600 = Convert.ToInt32(txtExtCor600_1.Text)
            p1_610 = Convert.ToInt32(txtExtCor610_1.Text)

            If (p1_300 < 0) Or (p1_600 < 0) Or (p1_610 < 0) Then
                MsgBox("Invalid values.(PRM1)")
                Exit Sub
            End If

        Catch Excp As Exception
            MsgBox("Values are empty, or invalid values.(PRM1)")
            Exit Sub
        End Try

        Try
            p2_300 = Convert.ToInt32(txtExtCor300_2.Text)
            p2_600 = Convert.ToInt32(txtExtCor600_2.Text)
            p2_610 = Convert.ToInt32(txtExtCor610_2.Text)

            If (p2_300 < 0) Or (p2_600 < 0) Or (p2_610 < 0) Then
                MsgBox("Invalid values.(PRM2)")
                Exit Sub
            End If

        Catch Excp As Exception
            MsgBox("Values are empty, or invalid values.(PRM2)")
            Exit Sub
        End Try

        ' Sends CE1 for 300, 600 and 610, then CE2 for the same keys. The ElseIf chain stops at
        ' the first failure, and earlier sends stay on the printer.
        If PRINTER_MNTW_HeadRegistExt1Cor(300, p1_300) = False Then
            MsgBox("Printer not responding")
        ElseIf PRINTER_MNTW_HeadRegistExt1Cor(600, p1_600) = False Then
            MsgBox("Printer not responding")
        ElseIf PRINTER_MNTW_HeadRegistExt1Cor(610, p1_610) = False Then
            MsgBox("Printer not responding")

        ElseIf PRINTER_MNTW_HeadRegistExt2Cor(300, p2_300) = False Then
            MsgBox("Printer not responding")
        ElseIf PRINTER_MNTW_HeadRegistExt2Cor(600, p2_600) = False Then
            MsgBox("Printer not responding")
        ElseIf PRINTER_MNTW_HeadRegistExt2Cor(610, p2_610) = False Then
            MsgBox("Printer not responding")
        End If
    End Sub

End Class
