<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSensorMonitor
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Public WithEvents labHumid As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Timer_Sampling As System.Windows.Forms.Timer
    Public WithEvents cmdStart As System.Windows.Forms.Button
    Public WithEvents cmdStop As System.Windows.Forms.Button
    Public WithEvents labHeadTmperature As System.Windows.Forms.Label
    Public WithEvents labMediaTmperature As System.Windows.Forms.Label
    Public WithEvents labHeadVoltage As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents labRibbonR As System.Windows.Forms.Label
    Public WithEvents labRibbonC As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents labPaperMark As System.Windows.Forms.Label
    Public WithEvents labPaperEnd As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.labHumid = New System.Windows.Forms.Label
        Me.Timer_Sampling = New System.Windows.Forms.Timer(Me.components)
        Me.cmdStart = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.labHeadTmperature = New System.Windows.Forms.Label
        Me.labMediaTmperature = New System.Windows.Forms.Label
        Me.labHeadVoltage = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.LabelPeakMinMax = New System.Windows.Forms.Label
        Me.LabelPeakB = New System.Windows.Forms.Label
        Me.LabelPeakG = New System.Windows.Forms.Label
        Me.LabelPeakR = New System.Windows.Forms.Label
        Me.labRibonPanel = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.labRibonMaxMin = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.labColorBuleLevel = New System.Windows.Forms.Label
        Me.labColorGreenLevel = New System.Windows.Forms.Label
        Me.labColorRedLevel = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.labRibbonR = New System.Windows.Forms.Label
        Me.labRibbonC = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.labPaperMark = New System.Windows.Forms.Label
        Me.labPaperEnd = New System.Windows.Forms.Label
        Me.TrackBarSamplingHz = New System.Windows.Forms.TrackBar
        Me.TextBoxSamplingRate = New System.Windows.Forms.TextBox
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ChartSensorVal = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.ChartMinMax = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.Label_LED = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button_FileDialog = New System.Windows.Forms.Button
        Me.TextBox_Filename = New System.Windows.Forms.TextBox
        Me.CheckBox_SaveCSV = New System.Windows.Forms.CheckBox
        Me.Frame2.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.TrackBarSamplingHz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartSensorVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartMinMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.labHumid)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Frame2.Location = New System.Drawing.Point(8, 180)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(187, 36)
        Me.Frame2.TabIndex = 35
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Humidity"
        '
        'labHumid
        '
        Me.labHumid.BackColor = System.Drawing.SystemColors.Window
        Me.labHumid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labHumid.Cursor = System.Windows.Forms.Cursors.Default
        Me.labHumid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labHumid.Location = New System.Drawing.Point(112, 14)
        Me.labHumid.Name = "labHumid"
        Me.labHumid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labHumid.Size = New System.Drawing.Size(70, 17)
        Me.labHumid.TabIndex = 36
        Me.labHumid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdStart
        '
        Me.cmdStart.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStart.Location = New System.Drawing.Point(42, 366)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStart.Size = New System.Drawing.Size(99, 44)
        Me.cmdStart.TabIndex = 24
        Me.cmdStart.Text = "Start"
        Me.cmdStart.UseVisualStyleBackColor = False
        '
        'cmdStop
        '
        Me.cmdStop.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStop.Location = New System.Drawing.Point(151, 366)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStop.Size = New System.Drawing.Size(99, 44)
        Me.cmdStop.TabIndex = 23
        Me.cmdStop.Text = "Stop"
        Me.cmdStop.UseVisualStyleBackColor = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.labHeadTmperature)
        Me.Frame4.Controls.Add(Me.labMediaTmperature)
        Me.Frame4.Controls.Add(Me.labHeadVoltage)
        Me.Frame4.Controls.Add(Me.Label32)
        Me.Frame4.Controls.Add(Me.Label31)
        Me.Frame4.Controls.Add(Me.Label30)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Frame4.Location = New System.Drawing.Point(8, 72)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(188, 104)
        Me.Frame4.TabIndex = 2
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Head && Media"
        '
        'labHeadTmperature
        '
        Me.labHeadTmperature.BackColor = System.Drawing.SystemColors.Window
        Me.labHeadTmperature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labHeadTmperature.Cursor = System.Windows.Forms.Cursors.Default
        Me.labHeadTmperature.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labHeadTmperature.Location = New System.Drawing.Point(112, 20)
        Me.labHeadTmperature.Name = "labHeadTmperature"
        Me.labHeadTmperature.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labHeadTmperature.Size = New System.Drawing.Size(70, 17)
        Me.labHeadTmperature.TabIndex = 34
        Me.labHeadTmperature.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labMediaTmperature
        '
        Me.labMediaTmperature.BackColor = System.Drawing.SystemColors.Window
        Me.labMediaTmperature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labMediaTmperature.Cursor = System.Windows.Forms.Cursors.Default
        Me.labMediaTmperature.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labMediaTmperature.Location = New System.Drawing.Point(112, 47)
        Me.labMediaTmperature.Name = "labMediaTmperature"
        Me.labMediaTmperature.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labMediaTmperature.Size = New System.Drawing.Size(70, 17)
        Me.labMediaTmperature.TabIndex = 33
        Me.labMediaTmperature.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labHeadVoltage
        '
        Me.labHeadVoltage.BackColor = System.Drawing.SystemColors.Window
        Me.labHeadVoltage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labHeadVoltage.Cursor = System.Windows.Forms.Cursors.Default
        Me.labHeadVoltage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labHeadVoltage.Location = New System.Drawing.Point(112, 74)
        Me.labHeadVoltage.Name = "labHeadVoltage"
        Me.labHeadVoltage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labHeadVoltage.Size = New System.Drawing.Size(70, 17)
        Me.labHeadVoltage.TabIndex = 32
        Me.labHeadVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(32, 76)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(76, 12)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "Head Voltage:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(4, 49)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(105, 12)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "Media Temperature:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(8, 22)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(101, 12)
        Me.Label30.TabIndex = 19
        Me.Label30.Text = "Head Temperature:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.LabelPeakMinMax)
        Me.Frame3.Controls.Add(Me.LabelPeakB)
        Me.Frame3.Controls.Add(Me.LabelPeakG)
        Me.Frame3.Controls.Add(Me.LabelPeakR)
        Me.Frame3.Controls.Add(Me.labRibonPanel)
        Me.Frame3.Controls.Add(Me.Label14)
        Me.Frame3.Controls.Add(Me.labRibonMaxMin)
        Me.Frame3.Controls.Add(Me.Label10)
        Me.Frame3.Controls.Add(Me.labColorBuleLevel)
        Me.Frame3.Controls.Add(Me.labColorGreenLevel)
        Me.Frame3.Controls.Add(Me.labColorRedLevel)
        Me.Frame3.Controls.Add(Me.Label9)
        Me.Frame3.Controls.Add(Me.Label8)
        Me.Frame3.Controls.Add(Me.Label18)
        Me.Frame3.Controls.Add(Me.Label7)
        Me.Frame3.Controls.Add(Me.Label23)
        Me.Frame3.Controls.Add(Me.Label22)
        Me.Frame3.Controls.Add(Me.labRibbonR)
        Me.Frame3.Controls.Add(Me.labRibbonC)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Frame3.Location = New System.Drawing.Point(204, 8)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(168, 208)
        Me.Frame3.TabIndex = 1
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Ribbon"
        '
        'LabelPeakMinMax
        '
        Me.LabelPeakMinMax.BackColor = System.Drawing.SystemColors.Window
        Me.LabelPeakMinMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPeakMinMax.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelPeakMinMax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LabelPeakMinMax.Location = New System.Drawing.Point(110, 172)
        Me.LabelPeakMinMax.Name = "LabelPeakMinMax"
        Me.LabelPeakMinMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPeakMinMax.Size = New System.Drawing.Size(45, 17)
        Me.LabelPeakMinMax.TabIndex = 52
        Me.LabelPeakMinMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPeakMinMax.Visible = False
        '
        'LabelPeakB
        '
        Me.LabelPeakB.BackColor = System.Drawing.SystemColors.Window
        Me.LabelPeakB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPeakB.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelPeakB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LabelPeakB.Location = New System.Drawing.Point(110, 146)
        Me.LabelPeakB.Name = "LabelPeakB"
        Me.LabelPeakB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPeakB.Size = New System.Drawing.Size(45, 17)
        Me.LabelPeakB.TabIndex = 52
        Me.LabelPeakB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPeakG
        '
        Me.LabelPeakG.BackColor = System.Drawing.SystemColors.Window
        Me.LabelPeakG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPeakG.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelPeakG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LabelPeakG.Location = New System.Drawing.Point(110, 120)
        Me.LabelPeakG.Name = "LabelPeakG"
        Me.LabelPeakG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPeakG.Size = New System.Drawing.Size(45, 17)
        Me.LabelPeakG.TabIndex = 51
        Me.LabelPeakG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPeakR
        '
        Me.LabelPeakR.BackColor = System.Drawing.SystemColors.Window
        Me.LabelPeakR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPeakR.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelPeakR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LabelPeakR.Location = New System.Drawing.Point(110, 94)
        Me.LabelPeakR.Name = "LabelPeakR"
        Me.LabelPeakR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPeakR.Size = New System.Drawing.Size(45, 17)
        Me.LabelPeakR.TabIndex = 50
        Me.LabelPeakR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labRibonPanel
        '
        Me.labRibonPanel.BackColor = System.Drawing.SystemColors.Window
        Me.labRibonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labRibonPanel.Cursor = System.Windows.Forms.Cursors.Default
        Me.labRibonPanel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.labRibonPanel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labRibonPanel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.labRibonPanel.Location = New System.Drawing.Point(60, 68)
        Me.labRibonPanel.Name = "labRibonPanel"
        Me.labRibonPanel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labRibonPanel.Size = New System.Drawing.Size(45, 17)
        Me.labRibonPanel.TabIndex = 49
        Me.labRibonPanel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(18, 70)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 12)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "Panel:"
        '
        'labRibonMaxMin
        '
        Me.labRibonMaxMin.BackColor = System.Drawing.SystemColors.Window
        Me.labRibonMaxMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labRibonMaxMin.Cursor = System.Windows.Forms.Cursors.Default
        Me.labRibonMaxMin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labRibonMaxMin.Location = New System.Drawing.Point(60, 172)
        Me.labRibonMaxMin.Name = "labRibonMaxMin"
        Me.labRibonMaxMin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labRibonMaxMin.Size = New System.Drawing.Size(45, 17)
        Me.labRibonMaxMin.TabIndex = 47
        Me.labRibonMaxMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(1, 174)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 12)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Max/Min:"
        '
        'labColorBuleLevel
        '
        Me.labColorBuleLevel.BackColor = System.Drawing.SystemColors.Window
        Me.labColorBuleLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labColorBuleLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.labColorBuleLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labColorBuleLevel.Location = New System.Drawing.Point(60, 146)
        Me.labColorBuleLevel.Name = "labColorBuleLevel"
        Me.labColorBuleLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labColorBuleLevel.Size = New System.Drawing.Size(45, 17)
        Me.labColorBuleLevel.TabIndex = 45
        Me.labColorBuleLevel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labColorGreenLevel
        '
        Me.labColorGreenLevel.BackColor = System.Drawing.SystemColors.Window
        Me.labColorGreenLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labColorGreenLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.labColorGreenLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labColorGreenLevel.Location = New System.Drawing.Point(60, 120)
        Me.labColorGreenLevel.Name = "labColorGreenLevel"
        Me.labColorGreenLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labColorGreenLevel.Size = New System.Drawing.Size(45, 17)
        Me.labColorGreenLevel.TabIndex = 44
        Me.labColorGreenLevel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labColorRedLevel
        '
        Me.labColorRedLevel.BackColor = System.Drawing.SystemColors.Window
        Me.labColorRedLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labColorRedLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.labColorRedLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labColorRedLevel.Location = New System.Drawing.Point(60, 94)
        Me.labColorRedLevel.Name = "labColorRedLevel"
        Me.labColorRedLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labColorRedLevel.Size = New System.Drawing.Size(45, 17)
        Me.labColorRedLevel.TabIndex = 43
        Me.labColorRedLevel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(7, 148)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 12)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Color B:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(7, 122)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 12)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Color G:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(113, 79)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(42, 12)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "Peak↓"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(7, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 12)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Color R:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(38, 38)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(15, 12)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "R:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(38, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(15, 12)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "C:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labRibbonR
        '
        Me.labRibbonR.BackColor = System.Drawing.SystemColors.Window
        Me.labRibbonR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labRibbonR.Cursor = System.Windows.Forms.Cursors.Default
        Me.labRibbonR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labRibbonR.Location = New System.Drawing.Point(60, 36)
        Me.labRibbonR.Name = "labRibbonR"
        Me.labRibbonR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labRibbonR.Size = New System.Drawing.Size(74, 17)
        Me.labRibbonR.TabIndex = 16
        Me.labRibbonR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labRibbonC
        '
        Me.labRibbonC.BackColor = System.Drawing.SystemColors.Window
        Me.labRibbonC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labRibbonC.Cursor = System.Windows.Forms.Cursors.Default
        Me.labRibbonC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labRibbonC.Location = New System.Drawing.Point(60, 14)
        Me.labRibbonC.Name = "labRibbonC"
        Me.labRibbonC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labRibbonC.Size = New System.Drawing.Size(74, 17)
        Me.labRibbonC.TabIndex = 15
        Me.labRibbonC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.labPaperMark)
        Me.Frame1.Controls.Add(Me.labPaperEnd)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Frame1.Location = New System.Drawing.Point(8, 8)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(188, 58)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Paper"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(55, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(51, 12)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "PC Mark:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(80, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(26, 12)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "End:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labPaperMark
        '
        Me.labPaperMark.BackColor = System.Drawing.SystemColors.Window
        Me.labPaperMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPaperMark.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPaperMark.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPaperMark.Location = New System.Drawing.Point(112, 36)
        Me.labPaperMark.Name = "labPaperMark"
        Me.labPaperMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPaperMark.Size = New System.Drawing.Size(70, 17)
        Me.labPaperMark.TabIndex = 6
        Me.labPaperMark.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPaperEnd
        '
        Me.labPaperEnd.BackColor = System.Drawing.SystemColors.Window
        Me.labPaperEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPaperEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPaperEnd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPaperEnd.Location = New System.Drawing.Point(112, 14)
        Me.labPaperEnd.Name = "labPaperEnd"
        Me.labPaperEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPaperEnd.Size = New System.Drawing.Size(70, 17)
        Me.labPaperEnd.TabIndex = 3
        Me.labPaperEnd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBarSamplingHz
        '
        Me.TrackBarSamplingHz.Location = New System.Drawing.Point(112, 18)
        Me.TrackBarSamplingHz.Maximum = 20
        Me.TrackBarSamplingHz.Minimum = 1
        Me.TrackBarSamplingHz.Name = "TrackBarSamplingHz"
        Me.TrackBarSamplingHz.Size = New System.Drawing.Size(179, 45)
        Me.TrackBarSamplingHz.TabIndex = 42
        Me.TrackBarSamplingHz.Value = 2
        '
        'TextBoxSamplingRate
        '
        Me.TextBoxSamplingRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxSamplingRate.Location = New System.Drawing.Point(297, 20)
        Me.TextBoxSamplingRate.Name = "TextBoxSamplingRate"
        Me.TextBoxSamplingRate.ReadOnly = True
        Me.TextBoxSamplingRate.Size = New System.Drawing.Size(58, 12)
        Me.TextBoxSamplingRate.TabIndex = 43
        Me.TextBoxSamplingRate.Text = "100ms"
        Me.TextBoxSamplingRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonReset
        '
        Me.ButtonReset.Enabled = False
        Me.ButtonReset.Location = New System.Drawing.Point(262, 389)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(88, 20)
        Me.ButtonReset.TabIndex = 44
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(262, 400)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 20)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = "Print Graph..."
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'ChartSensorVal
        '
        Me.ChartSensorVal.BackColor = System.Drawing.Color.Transparent
        ChartArea1.Name = "ChartArea1"
        Me.ChartSensorVal.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.ChartSensorVal.Legends.Add(Legend1)
        Me.ChartSensorVal.Location = New System.Drawing.Point(382, 5)
        Me.ChartSensorVal.Name = "ChartSensorVal"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.ChartSensorVal.Series.Add(Series1)
        Me.ChartSensorVal.Size = New System.Drawing.Size(597, 252)
        Me.ChartSensorVal.TabIndex = 46
        Me.ChartSensorVal.Text = "Chart1"
        '
        'ChartMinMax
        '
        Me.ChartMinMax.BackColor = System.Drawing.Color.Transparent
        ChartArea2.Name = "ChartArea1"
        Me.ChartMinMax.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.ChartMinMax.Legends.Add(Legend2)
        Me.ChartMinMax.Location = New System.Drawing.Point(382, 263)
        Me.ChartMinMax.Name = "ChartMinMax"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Legend = "Legend1"
        Series2.Name = "Series1"
        Me.ChartMinMax.Series.Add(Series2)
        Me.ChartMinMax.Size = New System.Drawing.Size(597, 156)
        Me.ChartMinMax.TabIndex = 47
        Me.ChartMinMax.Text = "Chart2"
        '
        'Label_LED
        '
        Me.Label_LED.BackColor = System.Drawing.Color.DarkGray
        Me.Label_LED.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_LED.Location = New System.Drawing.Point(264, 376)
        Me.Label_LED.Name = "Label_LED"
        Me.Label_LED.Size = New System.Drawing.Size(80, 5)
        Me.Label_LED.TabIndex = 48
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Button_FileDialog)
        Me.GroupBox1.Controls.Add(Me.TextBox_Filename)
        Me.GroupBox1.Controls.Add(Me.CheckBox_SaveCSV)
        Me.GroupBox1.Controls.Add(Me.TextBoxSamplingRate)
        Me.GroupBox1.Controls.Add(Me.TrackBarSamplingHz)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 224)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(361, 126)
        Me.GroupBox1.TabIndex = 49
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Monitor setting"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(67, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 12)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "Interval"
        '
        'Button_FileDialog
        '
        Me.Button_FileDialog.Location = New System.Drawing.Point(133, 53)
        Me.Button_FileDialog.Name = "Button_FileDialog"
        Me.Button_FileDialog.Size = New System.Drawing.Size(76, 26)
        Me.Button_FileDialog.TabIndex = 47
        Me.Button_FileDialog.Text = "FileDialog"
        Me.Button_FileDialog.UseVisualStyleBackColor = True
        '
        'TextBox_Filename
        '
        Me.TextBox_Filename.Enabled = False
        Me.TextBox_Filename.Location = New System.Drawing.Point(12, 81)
        Me.TextBox_Filename.Multiline = True
        Me.TextBox_Filename.Name = "TextBox_Filename"
        Me.TextBox_Filename.Size = New System.Drawing.Size(332, 34)
        Me.TextBox_Filename.TabIndex = 46
        '
        'CheckBox_SaveCSV
        '
        Me.CheckBox_SaveCSV.AutoSize = True
        Me.CheckBox_SaveCSV.Location = New System.Drawing.Point(15, 58)
        Me.CheckBox_SaveCSV.Name = "CheckBox_SaveCSV"
        Me.CheckBox_SaveCSV.Size = New System.Drawing.Size(99, 16)
        Me.CheckBox_SaveCSV.TabIndex = 45
        Me.CheckBox_SaveCSV.Text = "Save CSV File"
        Me.CheckBox_SaveCSV.UseVisualStyleBackColor = True
        '
        'frmSensorMonitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(994, 422)
        Me.Controls.Add(Me.Label_LED)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.ChartMinMax)
        Me.Controls.Add(Me.ChartSensorVal)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.cmdStart)
        Me.Controls.Add(Me.cmdStop)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1000, 450)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1000, 450)
        Me.Name = "frmSensorMonitor"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Sensor Monitor with graph"
        Me.Frame2.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.TrackBarSamplingHz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartSensorVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartMinMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents labColorBuleLevel As System.Windows.Forms.Label
    Public WithEvents labColorGreenLevel As System.Windows.Forms.Label
    Public WithEvents labColorRedLevel As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents labRibonPanel As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents labRibonMaxMin As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TrackBarSamplingHz As System.Windows.Forms.TrackBar
    Friend WithEvents TextBoxSamplingRate As System.Windows.Forms.TextBox
    Public WithEvents LabelPeakB As System.Windows.Forms.Label
    Public WithEvents LabelPeakG As System.Windows.Forms.Label
    Public WithEvents LabelPeakR As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Public WithEvents LabelPeakMinMax As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ChartSensorVal As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartMinMax As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label_LED As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_SaveCSV As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Filename As System.Windows.Forms.TextBox
    Friend WithEvents Button_FileDialog As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
