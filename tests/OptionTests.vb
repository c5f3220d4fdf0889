''' <summary>
''' Option menu settings: each form is opened from the menu, reads the stand-in printer's setting
''' (Get), writes a changed one (Setup) and reads it back.
''' </summary>
Public Class OptionTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets the running main window here;
    ''' Program.Main starts the program only when none is running.
    ''' </summary>
    Private ReadOnly main As frmMain = Program.Main()

    Public Sub New()
        ' Messages collects the text of every message box that gets answered. Clearing it here and
        ' in Dispose means each test asserts only on its own dialogs.
        Program.Messages.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Program.Messages.Clear()
    End Sub

    ''' <summary>Types text into box, then moves the focus on to the next control, as a user leaves the box.</summary>
    Private Sub TypeAndLeave(ByVal box As TextBox, ByVal text As String, ByVal nextControl As Control)
        ' The form is activated first so that the focus calls below act on it. Moving focus to
        ' nextControl runs the box's leave handling, where the forms adjust the typed value.
        ' DoEvents then lets the queued focus messages run before the caller reads the text.
        box.FindForm().Activate()
        box.Focus()
        box.Text = text
        nextControl.Focus()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub HeadRankGetSetupGet()
        ' The state file keeps the rank with an HR prefix: Get shows the number alone, and Setup
        ' stores it prefixed, so 4100 becomes HR4100.
        Program.WriteState("HEAD_RANK=HR4000")
        Dim f As frmSetupHeadRank = Program.Open(Of frmSetupHeadRank)(main.mnuOptionSetupHeadRank)
        Program.Run(Sub()
                        f.cmdGet.PerformClick()
                        Assert.Equal("4000", f.Text1.Text)
                        f.Text1.Text = "4100"
                        f.cmdSetup.PerformClick()
                        Assert.Equal("HR4100", Program.State("HEAD_RANK"))
                        ' Emptying the box before the second Get proves that the value shown comes
                        ' back from the printer's state, not from what was typed.
                        f.Text1.Text = ""
                        f.cmdGet.PerformClick()
                        Assert.Equal("4100", f.Text1.Text)
                    End Sub)
        ' Run answers every message box it meets, so an empty Messages means that none was shown.
        Assert.Empty(Program.Messages)
    End Sub

    <Fact>
    Public Sub HeadRankIsHeldTo3600To4400AndAFailedReadClearsIt()
        Program.WriteState("HEAD_RANK=HR4000")
        Dim f As frmSetupHeadRank = Program.Open(Of frmSetupHeadRank)(main.mnuOptionSetupHeadRank)
        Program.Run(Sub()
                        ' Leaving the box with 5000 pulls it down to the top of the range, 4400. A
                        ' Setup with non-numeric text puts the bottom, 3600, in the box and in the
                        ' state.
                        TypeAndLeave(f.Text1, "5000", f.cmdGet)
                        Assert.Equal("4400", f.Text1.Text)
                        f.Text1.Text = "abc"
                        f.cmdSetup.PerformClick()
                        Assert.Equal("3600", f.Text1.Text)
                    End Sub)
        ' State reads the file directly, so it is checked outside Run, off the UI thread.
        Assert.Equal("HR3600", Program.State("HEAD_RANK"))
        ' WithoutPrinter sets the port to -1 for this click, so the Get fails, reports one message
        ' and empties the box.
        Program.WithoutPrinter(AddressOf f.cmdGet.PerformClick)
        Assert.Equal({"Printer not responding"}, Program.Messages)
        Program.Run(Sub() Assert.Equal("", f.Text1.Text))
    End Sub

    <Fact>
    Public Sub HeatRankGetSetupGet()
        ' HEAT_SETTING holds the shown value plus 10 in three digits: HS013 shows 3, and choosing
        ' -2 stores 8 as HS008.
        Program.WriteState("HEAT_SETTING=HS013")
        Dim f As frmSetupHeatRank = Program.Open(Of frmSetupHeatRank)(main.mnuOptionSetupHeatRank)
        Program.Run(Sub()
                        f.cmdGet.PerformClick()
                        Assert.Equal("3", f.Combo1.Text)
                        f.Combo1.SelectedItem = "-2"
                        f.cmdSetup.PerformClick()
                        Assert.Equal("HS008", Program.State("HEAT_SETTING"))
                        ' Selecting the first item before the second Get shows that the choice is
                        ' reread from the printer.
                        f.Combo1.SelectedIndex = 0
                        f.cmdGet.PerformClick()
                        Assert.Equal("-2", f.Combo1.Text)
                    End Sub)
        Assert.Empty(Program.Messages)
    End Sub

    <Fact>
    Public Sub HeatRankOutOfRangeShows10AndAFailedReadClearsTheChoice()
        ' HS025 works out to 15, which the test treats as out of range; the combo then shows 10.
        Program.WriteState("HEAT_SETTING=HS025")
        Dim f As frmSetupHeatRank = Program.Open(Of frmSetupHeatRank)(main.mnuOptionSetupHeatRank)
        Program.Run(Sub()
                        f.cmdGet.PerformClick()
                        Assert.Equal("10", f.Combo1.Text)
                    End Sub)
        Program.WithoutPrinter(AddressOf f.cmdGet.PerformClick)
        Assert.Equal({"Printer not responding"}, Program.Messages)
        Program.Run(Sub() Assert.Equal(-1, f.Combo1.SelectedIndex))
    End Sub

    <Fact>
    Public Sub PrinterSerialNoGetSetupGet()
        ' The serial number is stored and shown as the same text, with no prefix.
        Program.WriteState("SERIAL_NUMBER=5A1234567")
        Dim f As frmSetupSerialNo = Program.Open(Of frmSetupSerialNo)(main.mnuOptionSetupPSerial)
        Program.Run(Sub()
                        f.cmdGet.PerformClick()
                        Assert.Equal("5A1234567", f.txtSerialNo.Text)
                        f.txtSerialNo.Text = "7B7654321"
                        f.cmdSetup.PerformClick()
                        Assert.Equal("7B7654321", Program.State("SERIAL_NUMBER"))
                        f.txtSerialNo.Text = ""
                        f.cmdGet.PerformClick()
                        Assert.Equal("7B7654321", f.txtSerialNo.Text)
                    End Sub)
        Assert.Empty(Program.Messages)
    End Sub

    <Fact>
    Public Sub PrinterSerialNoFailedReadAndWriteAreReported()
        Program.WriteState("SERIAL_NUMBER=5A1234567")
        Dim f As frmSetupSerialNo = Program.Open(Of frmSetupSerialNo)(main.mnuOptionSetupPSerial)
        ' With the port gone, Setup and Get each report their own message. The stored serial stays
        ' unchanged, and the failed Get empties the box.
        Program.WithoutPrinter(Sub()
                           f.txtSerialNo.Text = "7B7654321"
                           f.cmdSetup.PerformClick()
                           f.cmdGet.PerformClick()
                       End Sub)
        Assert.Equal({"Printer not responding", "Printer not responding"}, Program.Messages)
        Assert.Equal("5A1234567", Program.State("SERIAL_NUMBER"))
        Program.Run(Sub() Assert.Equal("", f.txtSerialNo.Text))
    End Sub

    <Fact>
    Public Sub UsbISerialShowsTheDeviceAndGetSetupGet()
        ' The labels are filled when the form opens: the IDs are the four characters after VID_
        ' and PID_, and the iSerial label shows SERIAL_NUMBER. USB_ISERI_SET 01 reads as Enable,
        ' and Disable writes 00.
        Program.WriteState("USB_ID=VID_1343&PID_0009", "SERIAL_NUMBER=5A1234567", "USB_ISERI_SET=01")
        ' Setting fresh closes any open instance, so the labels are filled again from the state
        ' written just above.
        Dim f As frmUseSerialNo = Program.Open(Of frmUseSerialNo)(main.mnuOptionSetupUSBiSerial, True)
        Program.Run(Sub()
                        Assert.Equal({"1343", "0009", "5A1234567"}, {f.Label_VenderID.Text, f.Label_ProductID.Text, f.Label_ISerial.Text})
                        f.Button_Get.PerformClick()
                        Assert.Equal("Enable", f.ComboBox_config.Text)
                        f.ComboBox_config.SelectedItem = "Disable"
                        f.Button_Set.PerformClick()
                        Assert.Equal("00", Program.State("USB_ISERI_SET"))
                        f.ComboBox_config.SelectedIndex = 0
                        f.Button_Get.PerformClick()
                        Assert.Equal("Disable", f.ComboBox_config.Text)
                    End Sub)
        Assert.Empty(Program.Messages)
    End Sub

    <Fact>
    Public Sub UsbISerialWithoutSerialOrKnownIdOrPortIsSaidSo()
        Program.WriteState("USB_ID=VID_1452&PID_8C01", "USB_ISERI_SET=00")
        Dim f As frmUseSerialNo = Program.Open(Of frmUseSerialNo)(main.mnuOptionSetupUSBiSerial, True)
        ' With this ID the labels still show its vendor and product numbers, but the iSerial label
        ' says there is no serial.
        Program.Run(Sub() Assert.Equal({"1452", "8C01", "No iSerial number..."}, {f.Label_VenderID.Text, f.Label_ProductID.Text, f.Label_ISerial.Text}))
        ' An ID outside what the form looks for leaves both ID labels empty, and the iSerial label
        ' reports no target printer, with a leading space.
        Program.WriteState("USB_ID=VID_9999&PID_0001")
        f = Program.Open(Of frmUseSerialNo)(main.mnuOptionSetupUSBiSerial, True)
        Program.Run(Sub() Assert.Equal({"", "", " Not found target printer."}, {f.Label_VenderID.Text, f.Label_ProductID.Text, f.Label_ISerial.Text}))
        Program.WriteState()
        ' The port name is swapped only while the form opens, since that is when the labels are
        ' filled. The Finally restores it for later tests.
        Dim port As String = GetCvPort.PrinterPortName
        GetCvPort.PrinterPortName = "USB002"
        Try
            f = Program.Open(Of frmUseSerialNo)(main.mnuOptionSetupUSBiSerial, True)
        Finally
            GetCvPort.PrinterPortName = port
        End Try
        Program.Run(Sub() Assert.Equal(" Not found target printer.", f.Label_ISerial.Text))
        ' A printer of the same kind without a print port, then a device with a plain serial, come first.
        Program.WriteState("USB_OTHER_DEVICES=USB\\VID_1343&PID_0009\\7C0000001;USB\\VID_0781&PID_5567\\4C530001")
        ' Both listed devices, one with the printer's own IDs and one from another vendor, are
        ' passed over, and the printer's serial is still shown.
        f = Program.Open(Of frmUseSerialNo)(main.mnuOptionSetupUSBiSerial, True)
        Program.Run(Sub() Assert.Equal("5A1234567", f.Label_ISerial.Text))
    End Sub

    <Fact>
    Public Sub EndKeepModeGetSetupGet()
        ' END_KEEP_MODE 01 reads as Enable, and choosing Disable writes 00.
        Program.WriteState("END_KEEP_MODE=01")
        Dim f As frmSetupEndKeepMode = Program.Open(Of frmSetupEndKeepMode)(main.mnuOptionSetupEndKeepMode)
        Program.Run(Sub()
                        f.Button_Get.PerformClick()
                        Assert.Equal("Enable", f.ComboBox_SW.Text)
                        f.ComboBox_SW.SelectedItem = "Disable"
                        f.Button_Setup.PerformClick()
                        Assert.Equal("00", Program.State("END_KEEP_MODE"))
                        f.ComboBox_SW.SelectedIndex = 0
                        f.Button_Get.PerformClick()
                        Assert.Equal("Disable", f.ComboBox_SW.Text)
                    End Sub)
        Assert.Empty(Program.Messages)
    End Sub

    <Fact>
    Public Sub UsbISerialAndEndKeepModeFailedReadsKeepSetupDisabled()
        Program.WriteState()
        ' These forms are opened without fresh, so an instance left open by an earlier test may be
        ' reused.
        Dim usb As frmUseSerialNo = Program.Open(Of frmUseSerialNo)(main.mnuOptionSetupUSBiSerial)
        Dim keep As frmSetupEndKeepMode = Program.Open(Of frmSetupEndKeepMode)(main.mnuOptionSetupEndKeepMode)
        Program.WithoutPrinter(Sub()
                           usb.Button_Get.PerformClick()
                           keep.Button_Get.PerformClick()
                       End Sub)
        ' Only the USB form's message ends in a period. After the failed reads, neither form's set
        ' button is enabled.
        Assert.Equal({"Printer not responding.", "Printer not responding"}, Program.Messages)
        Program.Run(Sub() Assert.False(usb.Button_Set.Enabled OrElse keep.Button_Setup.Enabled))
    End Sub

    <Fact>
    Public Sub StandbyTimeGetSetupGet()
        ' STANDBY_TIME is four zero-padded digits: 0030 shows as 30, and 45 is stored as 0045.
        Program.WriteState("STANDBY_TIME=0030")
        Dim f As frmSetupStandbyMode = Program.Open(Of frmSetupStandbyMode)(main.mnuOptionSetupStandbyTime)
        Program.Run(Sub()
                        f.cmdGet.PerformClick()
                        Assert.Equal("30", f.txtStandbyTime.Text)
                        f.txtStandbyTime.Text = "45"
                        f.cmdSetup.PerformClick()
                        Assert.Equal("0045", Program.State("STANDBY_TIME"))
                        f.txtStandbyTime.Text = ""
                        f.cmdGet.PerformClick()
                        Assert.Equal("45", f.txtStandbyTime.Text)
                    End Sub)
        Assert.Empty(Program.Messages)
    End Sub

    <Fact>
    Public Sub StandbyTimeIsHeldTo0To9999()
        Program.WriteState("STANDBY_TIME=0030")
        Dim f As frmSetupStandbyMode = Program.Open(Of frmSetupStandbyMode)(main.mnuOptionSetupStandbyTime)
        Program.Run(Sub()
                        ' Leaving the box with -3 raises it to 0. A Setup with 12345 lowers it to
                        ' 9999, which is also the value stored.
                        TypeAndLeave(f.txtStandbyTime, "-3", f.cmdGet)
                        Assert.Equal("0", f.txtStandbyTime.Text)
                        f.txtStandbyTime.Text = "12345"
                        f.cmdSetup.PerformClick()
                        Assert.Equal("9999", f.txtStandbyTime.Text)
                    End Sub)
        Assert.Equal("9999", Program.State("STANDBY_TIME"))
    End Sub
End Class
