''' <summary>Start: the splash, then the main window connected to the stand-in printer.</summary>
Public Class StartTests

    <Fact>
    Public Sub StartConnectsToTheUsbQueueAndShowsTheMenus()
        ' Closing the window ends the program, so the next Main starts a new one on the reset
        ' state; NotSame proves that it did.
        Dim running As frmMain = Program.Main()
        Program.Run(Sub() running.Close())
        Program.WriteState()
        Program.Messages.Clear()
        Dim main As frmMain = Program.Main()
        Assert.NotSame(running, main)
        Assert.Empty(Program.Messages)
        ' A clean start shows no message, uses USB001 and holds a non-negative port number.
        Assert.Equal("USB001", GetCvPort.PrinterPortName)
        Assert.True(GetCvPort.CvPort >= 0)
        Program.Run(Sub()
                        Assert.Equal("DS2-Tools (x64)", main.Text)
                        ' Only Available menus are compared, and the error log item must stay
                        ' hidden.
                        Assert.Equal({"File(&F)", "Control Data(&C)", "Status(&T)", "Option(&O)", "Window(&W)", "Help(&H)"},
                                     main.MainMenu1.Items.Cast(Of ToolStripItem)().Where(Function(i) i.Available).Select(Function(i) i.Text).ToArray())
                        Assert.False(main.mnuOptionErrorLog.Available)
                    End Sub)
    End Sub
End Class
