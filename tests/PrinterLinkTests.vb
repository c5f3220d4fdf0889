''' <summary>The printer layer: Module2's commands through the stand-in printer, and the A/D conversions.</summary>
Public Class PrinterLinkTests

    ''' <summary>
    ''' Each test starts from the shipped printer state and a running program, whose start sets the
    ''' GetCvPort port that Module2 calls go through.
    ''' </summary>
    Public Sub New()
        Program.WriteState()
        Program.Main()
    End Sub

    <Fact>
    Public Sub HeadRankWrittenIsReadBackAndKeptByThePrinter()
        ' A successful write returns True, and the value reads back with its HR prefix from both
        ' Module2 and the state file.
        Assert.True(Module2.PRINTER_MNTW_HeadRank(4100))
        Assert.Equal("HR4100", Module2.PRINTER_MNTR_HeadRank())
        Assert.Equal("HR4100", Program.State("HEAD_RANK"))
    End Sub

    <Fact>
    Public Sub LogRecordZeroCarriesFirmwareVersionAndSerial()
        ' buf(512) holds 513 bytes, of which 512 are asked for. The parsed text fields carry
        ' trailing NUL characters, which are trimmed before comparing.
        Dim buf(512) As Byte
        Dim info As New CX2Protocol.LogInfoStruct
        Assert.True(Module2.PRINTER_ERR_LOG_QueryLog(0, buf, 512))
        Assert.True(info.Parse(buf))
        Assert.Equal(Program.State("FIRMWARE_VERSION"), info.version.TrimEnd(Chr(0)))
        Assert.Equal(Program.State("SERIAL_NUMBER"), info.serialNo.TrimEnd(Chr(0)))
    End Sub

    <Fact>
    Public Sub WithoutAPrinterReadsAreEmptyAndWritesFail()
        ' With the port at -1, reads return an empty string and writes return False, leaving the
        ' shipped HR4000 unchanged.
        Program.WithoutPrinter(Sub()
                                   Assert.Equal("", Module2.PRINTER_MNTR_HeadRank())
                                   Assert.Equal("", Module2.PRINTER_INFO_SerialNo())
                                   Assert.Equal("", Module2.PRINTER_INFO_Sensor())
                                   Assert.False(Module2.PRINTER_MNTW_HeadRank(4100))
                                   Assert.False(Module2.PRINTER_ERR_LOG_QueryLog(0, New Byte(512) {}, 512))
                               End Sub)
        Assert.Equal("HR4000", Program.State("HEAD_RANK"))
    End Sub

    <Fact>
    Public Sub VoltagesSpanTheReference()
        ' A reading of 255 maps to the full reference: 5.0, 3.3, or 50.0 for the head voltage,
        ' which is given as text.
        Assert.Equal(0.0, CX2ConvertAD.ConvVoltage50(0))
        Assert.Equal(5.0, CX2ConvertAD.ConvVoltage50(255), 9)
        Assert.Equal(3.3, CX2ConvertAD.ConvVoltage33(255), 9)
        Assert.Equal(50.0, CX2ConvertAD.ConvHeadVoltageCV("255"), 9)
    End Sub

    <Fact>
    Public Sub TemperatureIs25AtMidScaleAndHeldAtTheEnds()
        ' The midscale reading 127.5 gives 25. Higher readings give lower temperatures, and the
        ' end readings 0 and 255 repeat the results for 1 and 254.
        Assert.Equal(25.0, CX2ConvertAD.ConvTemperature(127.5), 6)
        Assert.True(CX2ConvertAD.ConvTemperature(200) < 25 AndAlso CX2ConvertAD.ConvTemperature(50) > 25)
        Assert.Equal(CX2ConvertAD.ConvTemperature(1), CX2ConvertAD.ConvTemperature(0))
        Assert.Equal(CX2ConvertAD.ConvTemperature(254), CX2ConvertAD.ConvTemperature(255))
    End Sub

    <Fact>
    Public Sub HumidityIsAWholePercentHeldTo0To100()
        ' With 128 as the second argument, 0 and 255 give 0 and 100 percent, and a reading in
        ' between gives a whole number.
        Assert.Equal(0.0, CX2ConvertAD.ConvHumidity(0, 128))
        Assert.Equal(100.0, CX2ConvertAD.ConvHumidity(255, 128))
        Dim rh As Double = CX2ConvertAD.ConvHumidity(100, 128)
        Assert.Equal(Math.Round(rh), rh)
        Assert.InRange(rh, 1.0, 99.0)
    End Sub
End Class
