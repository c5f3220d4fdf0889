' Polls the printer's sensor status on a timer and shows the decoded readings in labels. Each tick
' asks PRINTER_INFO_Sensor for a fixed-width status string. DataSubstitution slices that string
' into numeric fields and converts them through CX2ConvertAD, and DataIndication formats the
' results. While the form is open, the main form's Sensor Monitor menu item stays disabled so only
' one monitor runs.
Imports System.Threading

Friend Class frmSensorMonitorC
	Inherits System.Windows.Forms.Form
	
	Const BUFFER_SIZE As Integer = 256
	Const Title As String = "Sensor Monitor"
	
	Dim numHeadTmperature As Single 	'Print head
	Dim numMediaTmperature As Single	'Media temperature
	Dim numHeadVoltage As Single
	Dim numPaperEnd As Single
	Dim numPaperEmpty As Single
	Dim numPaperSize As Single
	Dim numPaperJam As Single
	Dim numPaperNotch As Single
	Dim numPaperMark As Single 			'Marker sensors
	Dim numRibbonL As Single
	Dim numRibbonC As Single
	Dim numRibbonR As Single

	Dim ff As Boolean

	Dim numHumid As Byte
	
	Dim numHumid_AD As Byte
	Dim numMediaTmperature_AD As Byte
    Dim numColorRedLevel As Single
    Dim numColorGreenLevel As Single
    Dim numColorBuleLevel As Single

	dim sPollCount as Integer
	dim sPollState as Integer

	
''' <summary>
''' Leaves the timer off, so polling begins only when Start is pressed, and shows blank readings
''' with a grey LED.
''' </summary>
Private Sub frmSensorMonitorC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

	frmMain.mnuDevToolSensorMonitor.Enabled = False
    Me.Text = Title
	
	' At 100 ms, a healthy connection toggles the LED every tick, so it blinks with a 200 ms
	' period.
	Timer_Monitor.Interval = 100
	Timer_Monitor.Enabled = False
		
	numHeadTmperature = 0		'Print head
	numMediaTmperature = 0		'Media temperature
	numHeadVoltage = 0
	numPaperEnd = 0
	numPaperEmpty = 0
	numPaperSize = 0
	numPaperJam = 0
	numPaperNotch = 0
	numPaperMark = 0			'Marker sensors
	numRibbonL = 0
	numRibbonC = 0
	numRibbonR = 0

	numHumid = 0

	Call DataInitialize("")

	Label_LED.backcolor = System.Drawing.Color.DarkGray
	
	Button_Start.enabled = true
	Button_Stop.enabled = false
	
	
End Sub
	
''' <summary>
''' Start and Stop are enabled in opposite states, so the timer can't be enabled twice or disabled
''' while already idle.
''' </summary>
Private Sub Button_Start_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Start.Click

	Button_Start.enabled = false
	Button_Stop.enabled = true
	Timer_Monitor.enabled = true
	
	Button_Stop.Focus()
	
End Sub
	
''' <summary>
''' Resets the LED to grey so a stopped monitor never looks live.
''' </summary>
Private Sub Button_Stop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Stop.Click
	
	Label_LED.BackColor = System.Drawing.Color.DarkGray
	
	Timer_Monitor.enabled = false
	Button_Start.enabled = true
	Button_Stop.enabled = false
	
	Button_Start.Focus()

End Sub

''' <summary>
''' Stops the timer before the form goes away, so no Tick handler runs against disposed labels.
''' </summary>
Private Sub frmSensorMonitorC_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


	'Timer停止
	Timer_Monitor.Enabled = False
End Sub
	

Private Sub Timer_Monitor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Monitor.Tick
	'ステータス取得
    Dim SInfo As String = PRINTER_INFO_Sensor()
    ' An empty status string counts as a failed read: the LED turns orange-red, every value label
    ' shows "Error", and the numeric fields keep their last values.
    If SInfo = "" Then
        Label_LED.BackColor = System.Drawing.Color.OrangeRed
        Call DataInitialize("Error")
    Else
        Call DataSubstitution(SInfo)
        Call DataIndication()
        ' ff flips on each successful read, so the LED alternates grey and green as a heartbeat.
        If ff = True Then
            Label_LED.BackColor = System.Drawing.Color.DarkGray
            ff = False
        Else
            Label_LED.BackColor = System.Drawing.Color.Chartreuse
            ff = True
        End If
    End If
End Sub

''' <summary>
''' Shows only part of the parsed fields; each is fixed to two decimals with its unit, and humidity
''' is shown as a whole percent.
''' </summary>
Private Sub DataIndication()
    labHeadTmperature.Text = Format(numHeadTmperature, "0.00") + " C"
    labMediaTmperature.Text = Format(numMediaTmperature, "0.00") + " C"
    labHeadVoltage.Text = Format(numHeadVoltage, "0.00") + " V"
    labPaperEnd.Text = Format(numPaperEnd, "0.00") + " V"
    labPaperMark.Text = Format(numPaperMark, "0.00") + " V"
    labRibbonC.Text = Format(numRibbonC, "0.00") + " V"
    labRibbonR.Text = Format(numRibbonR, "0.00") + " V"
    labHumid.Text = Format(numHumid, "0") + " %"
End Sub
	
''' <summary>
''' Writes the same text into all eight value labels: blank on load, "Error" after a failed poll.
''' </summary>
Private Sub DataInitialize(ByRef str As String)

	labHeadTmperature.Text = str
    labMediaTmperature.Text = str
	labHeadVoltage.Text = str
    labPaperEnd.Text = str
	labPaperMark.Text = str
    labRibbonC.Text = str
	labRibbonR.Text = str
    labHumid.Text = str
    
End Sub

''' <summary>
''' Each field n is 3 characters starting at position 9n-4 (1-based Mid), so field 1 starts at 5,
''' field 2 at 14, and field 12 at 104. Val gives 0 for a missing or non-numeric slice.
''' </summary>
Private Sub DataSubstitution(ByRef SInfo As String)
    Me.numHeadTmperature = Me.ExtractionTMP(SInfo, 1)
    Me.numMediaTmperature = Me.ExtractionTMP(SInfo, 2)
    Me.numPaperMark = Me.ExtractionVD33(SInfo, 3)
    Me.numRibbonL = Me.ExtractionVD50(SInfo, 4)
    Me.numRibbonC = Me.ExtractionVD50(SInfo, 5)
    Me.numRibbonR = Me.ExtractionVD50(SInfo, 6)
    Me.numPaperJam = Me.ExtractionVD50(SInfo, 9)
    Me.numPaperEnd = Me.ExtractionVD50(SInfo, 10)
    Me.numPaperEmpty = Me.ExtractionVD50(SInfo, 11)
    Me.numHeadVoltage = Me.ExtractionHVD(SInfo, 12)
    ' The Single result is converted into the Byte field numHumid, which rounds it.
    Me.numHumid = CalcHumid(SInfo)
    Me.numColorRedLevel = Me.ExtractionNomal(SInfo, 14)
    Me.numColorGreenLevel = Me.ExtractionNomal(SInfo, 15)
    Me.numColorBuleLevel = Me.ExtractionNomal(SInfo, 16)
End Sub

Private Function ExtractionVD33(ByRef SInfo As String, ByRef n As Short) As Single
    ExtractionVD33 = CX2ConvertAD.ConvVoltage33(Val(Mid(SInfo, n * 9 - 4, 3)))
End Function

Private Function ExtractionVD50(ByRef SInfo As String, ByRef n As Short) As Single
    ExtractionVD50 = CX2ConvertAD.ConvVoltage50(Val(Mid(SInfo, n * 9 - 4, 3)))
End Function

''' <summary>
''' Unlike the other extractors, this passes the raw 3-character substring to the converter without
''' Val.
''' </summary>
Private Function ExtractionHVD(ByRef SInfo As String, ByRef n As Short) As Single
    ExtractionHVD = CX2ConvertAD.ConvHeadVoltageCV(Mid(SInfo, (n * 9 - 4), 3))
End Function

Private Function ExtractionTMP(ByRef SInfo As String, ByRef n As Short) As Single
    ExtractionTMP = CX2ConvertAD.ConvTemperature(Val(Mid(SInfo, n * 9 - 4, 3)))
End Function

''' <summary>
''' Combines the raw slice at position 113 (field 13) with the slice at 14, which is field 2, the
''' media temperature reading.
''' </summary>
Private Function CalcHumid(ByRef SInfo As String) As Single
    CalcHumid = CX2ConvertAD.ConvHumidity(Val(Mid(SInfo, 113, 3)), Val(Mid(SInfo, 14, 3)))
End Function

Private Function ExtractionNomal(ByRef SInfo As String, ByRef n As Short) As Single
    ExtractionNomal = Val(Mid(SInfo, n * 9 - 4, 3))
End Function
	
''' <summary>
''' Re-enables the main menu item so the monitor can be reopened.
''' </summary>
Private Sub frmSensorMonitorC_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    frmMain.mnuDevToolSensorMonitor.Enabled = True
End Sub
End Class
