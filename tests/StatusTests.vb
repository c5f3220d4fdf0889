''' <summary>Status menu: Printer Status, ROM Version, Ribbon Status and Print Sheets Counter on the stand-in printer.</summary>
Public Class StatusTests
    ''' <summary>
    ''' The field initializer runs before the constructor, so the program may start on an earlier
    ''' state. The constructor then resets the state and the messages.
    ''' </summary>
    Private ReadOnly main As frmMain = Program.Main()

    Public Sub New()
        Program.WriteState()
        Program.Messages.Clear()
    End Sub

    ''' <summary>Clicks button and returns what box then shows.</summary>
    Private Shared Function Shows(ByVal button As Button, ByVal box As Control) As String
        ' The text is read inside the same UI-thread action as the click and is returned once Run
        ' has finished.
        Dim text As String = Nothing
        Program.Run(Sub()
                        button.PerformClick()
                        text = box.Text
                    End Sub)
        Return text
    End Function

    <Fact>
    Public Sub PrinterStatusNamesIdleAndCoverOpen()
        Dim form As frmPrinterStatus = Program.Open(Of frmPrinterStatus)(main.mnuPrinterStatus)
        ' The state is written after the form opens. Each Get reads it anew, so two codes written
        ' between clicks give two names.
        Program.WriteState("STATUS=65537")
        Assert.Equal("Idle", Shows(form.cmdGet, form.txtStatus))
        Program.WriteState("STATUS=131073")
        Assert.Equal("Cover Open", Shows(form.cmdGet, form.txtStatus))
    End Sub

    <Fact>
    Public Sub RomVersionShowsTheFirmwareVersion()
        Program.WriteState("FIRMWARE_VERSION=2.10")
        Dim form As frmROMVersion = Program.Open(Of frmROMVersion)(main.mnuROMVersion)
        Assert.Equal("2.10", Shows(form.cmdGet, form.txtVersion))
        Assert.Empty(Program.Messages)
    End Sub

    <Fact>
    Public Sub RibbonStatusShowsSizeCounterLotAndOffsets()
        ' Each offset shown is a two-hex-digit byte of COLOR_OFFSET less 10, so 0B, 0C, 0D and 0E
        ' give 1, 2, 3 and 4.
        Program.WriteState("MEDIA=301", "MEDIA_COUNTER=150", "MEDIA_LOT=AB1234", "COLOR_OFFSET=0B0C0D0E")
        Dim form As frmRibbonStatus = Program.Open(Of frmRibbonStatus)(main.mnuRibbonStatus)
        Program.Run(Sub()
                        form.cmdGet.PerformClick()
                        Assert.Equal({"6x4", "150", "AB1234", "1", "2", "3", "4"},
                                     {form.txtMediaSize.Text, form.txtRibbonCounter.Text, form.txtRibbonLotNo.Text,
                                      form.txtOffsetYellow.Text, form.txtOffsetMagenta.Text, form.txtOffsetCyan.Text, form.txtOffsetOP.Text})
                    End Sub)
    End Sub

    <Fact>
    Public Sub PrintSheetsCounterGetsAndClearsTheCounters()
        Program.WriteState("COUNTER_L=500", "COUNTER_A=40", "COUNTER_B=30", "COUNTER_M=20", "COUNTER_MATTE=10")
        Dim form As frmPrintSheetsCounter = Program.Open(Of frmPrintSheetsCounter)(main.mnuOptionPrintSheetsCounter)
        Program.Run(Sub()
                        ' Both cmdGet and Button1 are pressed before the labels are read. The
                        ' labels are compared in the order L, A, B, Matte, M.
                        form.cmdGet.PerformClick()
                        form.Button1.PerformClick()
                        Assert.Equal({"500", "40", "30", "10", "20"},
                                     {form.labCounterL.Text, form.labCounterA.Text, form.labCounterB.Text, form.labCounterMatte.Text, form.labCounterM.Text})
                        ' Clearing A, B and M zeroes their labels and their stored counters, while
                        ' L and Matte keep 500 and 10.
                        form.cmdClearA.PerformClick()
                        form.cmdClearB.PerformClick()
                        form.cmdClearM.PerformClick()
                        Assert.Equal({"0", "0", "0"}, {form.labCounterA.Text, form.labCounterB.Text, form.labCounterM.Text})
                    End Sub)
        Assert.Equal({"500", "0", "0", "0", "10"},
                     {"COUNTER_L", "COUNTER_A", "COUNTER_B", "COUNTER_M", "COUNTER_MATTE"}.Select(AddressOf Program.State).ToArray())
        Assert.Empty(Program.Messages)
    End Sub

    <Fact>
    Public Sub StatusCodesAreNamedByTheirFirstGroupBit()
        ' Raw status codes go straight to the converter, and a code it has no name for gives
        ' Unknown.
        Assert.Equal("Standby Mode", CX2Protocol.Convert_StatusToString(&H18000UI))
        Assert.Equal("Unknown", CX2Protocol.Convert_StatusToString(&H30001UI))
        Assert.Equal("SYSTEM ERROR", CX2Protocol.Convert_StatusToString(&H80007UI))
    End Sub

    <Fact>
    Public Sub RibbonCodesOutsideTheTableAndLowOffsets()
        ' Media code 0 is named Nothing. The offsets follow the same less-10 rule: 07 gives -3, 0A
        ' gives 0, 0B gives 1 and 00 gives -10.
        Program.WriteState("MEDIA=0", "COLOR_OFFSET=070A0B00")
        Dim form As frmRibbonStatus = Program.Open(Of frmRibbonStatus)(main.mnuRibbonStatus)
        Program.Run(Sub()
                        form.cmdGet.PerformClick()
                        Assert.Equal({"Nothing", "-3", "0", "1", "-10"},
                                     {form.txtMediaSize.Text, form.txtOffsetYellow.Text, form.txtOffsetMagenta.Text, form.txtOffsetCyan.Text, form.txtOffsetOP.Text})
                    End Sub)
        ' The new code is picked up by the next Get, and 999 is named Unknown.
        Program.WriteState("MEDIA=999")
        Assert.Equal("Unknown", Shows(form.cmdGet, form.txtMediaSize))
    End Sub

    <Fact>
    Public Sub WithoutAPrinterReadsShowErrorAndVersionAndClearsSayNotResponding()
        Dim status As frmPrinterStatus = Program.Open(Of frmPrinterStatus)(main.mnuPrinterStatus)
        Dim rom As frmROMVersion = Program.Open(Of frmROMVersion)(main.mnuROMVersion)
        Dim ribbon As frmRibbonStatus = Program.Open(Of frmRibbonStatus)(main.mnuRibbonStatus)
        Dim counter As frmPrintSheetsCounter = Program.Open(Of frmPrintSheetsCounter)(main.mnuOptionPrintSheetsCounter)
        ' The ROM version is read once with the printer present, so its box holds text that the
        ' failed Get must then clear.
        Program.Run(Sub() rom.cmdGet.PerformClick())
        ' All eight presses run without the printer, yet only four messages are expected; the
        ' status, ribbon and counter reads put Error in their boxes and labels instead.
        For Each button As Button In {status.cmdGet, rom.cmdGet, ribbon.cmdGet, counter.cmdGet, counter.Button1, counter.cmdClearA, counter.cmdClearB, counter.cmdClearM}
            Program.WithoutPrinter(AddressOf button.PerformClick)
        Next
        Assert.Equal(Enumerable.Repeat("Printer not responding", 4), Program.Messages)
        Program.Run(Sub()
                        Assert.Equal("", rom.txtVersion.Text)
                        Assert.All({status.txtStatus, ribbon.txtMediaSize, ribbon.txtRibbonCounter, ribbon.txtRibbonLotNo, ribbon.txtOffsetYellow, ribbon.txtOffsetOP},
                                   Sub(box) Assert.Equal("Error", box.Text))
                        Assert.All({counter.labCounterL, counter.labCounterA, counter.labCounterB, counter.labCounterMatte, counter.labCounterM},
                                   Sub(label) Assert.Equal("Error", label.Text))
                    End Sub)
        ' The failed clears leave the shipped counter values in the state.
        Assert.Equal({"2345", "345", "45"}, {"COUNTER_A", "COUNTER_B", "COUNTER_M"}.Select(AddressOf Program.State).ToArray())
    End Sub
End Class
