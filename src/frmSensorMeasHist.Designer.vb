<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSensorMeasHist
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents cmdStart As System.Windows.Forms.Button
	Friend WithEvents txtPrinterName As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
	Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
    Friend WithEvents txtLogFileName As System.Windows.Forms.TextBox
    Friend WithEvents txtBuffMax As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents cmdBrowse2 As System.Windows.Forms.Button
	Friend WithEvents txtLogFileName2 As System.Windows.Forms.TextBox
	Friend WithEvents cmdStart2 As System.Windows.Forms.Button
	Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
	Friend WithEvents GroupBox1 As GroupBox
	Friend WithEvents CheckBoxCsvFile As CheckBox
	Friend WithEvents cmdStop As Button
	Friend WithEvents TrackBarScale As TrackBar
	Friend WithEvents LabelScale As Label
	Friend WithEvents groupbox3 As GroupBox
	Friend WithEvents GroupBox2 As GroupBox
	Friend WithEvents ChartSensor As DataVisualization.Charting.Chart
	Friend WithEvents ChartGain As DataVisualization.Charting.Chart
	'注意: 以下のプロシージャは Windows フォーム デザイナで必要です
	'Windows フォーム デザイナを使用して変更できます。  コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
		Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
		Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
		Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
		Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmdStart = New System.Windows.Forms.Button()
		Me.txtPrinterName = New System.Windows.Forms.TextBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.TextBox1 = New System.Windows.Forms.TextBox()
		Me.TextBox2 = New System.Windows.Forms.TextBox()
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
		Me.cmdBrowse = New System.Windows.Forms.Button()
		Me.txtLogFileName = New System.Windows.Forms.TextBox()
		Me.txtBuffMax = New System.Windows.Forms.TextBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.cmdBrowse2 = New System.Windows.Forms.Button()
		Me.txtLogFileName2 = New System.Windows.Forms.TextBox()
		Me.cmdStart2 = New System.Windows.Forms.Button()
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.CheckBoxCsvFile = New System.Windows.Forms.CheckBox()
		Me.cmdStop = New System.Windows.Forms.Button()
		Me.TrackBarScale = New System.Windows.Forms.TrackBar()
		Me.LabelScale = New System.Windows.Forms.Label()
		Me.groupbox3 = New System.Windows.Forms.GroupBox()
		Me.GroupBox2 = New System.Windows.Forms.GroupBox()
		Me.ChartSensor = New System.Windows.Forms.DataVisualization.Charting.Chart()
		Me.ChartGain = New System.Windows.Forms.DataVisualization.Charting.Chart()
		Me.GroupBox1.SuspendLayout()
		CType(Me.TrackBarScale, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.groupbox3.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		CType(Me.ChartSensor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ChartGain, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdStart
		'
		Me.cmdStart.BackColor = System.Drawing.SystemColors.Control
		Me.cmdStart.Location = New System.Drawing.Point(205, 146)
		Me.cmdStart.Name = "cmdStart"
		Me.cmdStart.Size = New System.Drawing.Size(72, 40)
		Me.cmdStart.TabIndex = 28
		Me.cmdStart.Text = "取り込み"
		Me.cmdStart.UseVisualStyleBackColor = False
		'
		'txtPrinterName
		'
		Me.txtPrinterName.Location = New System.Drawing.Point(137, 12)
		Me.txtPrinterName.Name = "txtPrinterName"
		Me.txtPrinterName.Size = New System.Drawing.Size(140, 19)
		Me.txtPrinterName.TabIndex = 31
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(77, 15)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(50, 12)
		Me.Label1.TabIndex = 32
		Me.Label1.Text = "プリンタ名"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(19, 83)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(108, 12)
		Me.Label3.TabIndex = 33
		Me.Label3.Text = "データ取得時間 (ms)"
		'
		'Timer1
		'
		Me.Timer1.Interval = 200
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.HighlightText
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.Blue
		Me.Label4.Location = New System.Drawing.Point(14, 146)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(185, 40)
		Me.Label4.TabIndex = 35
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(29, 49)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(98, 12)
		Me.Label2.TabIndex = 37
		Me.Label2.Text = "オフセット時間 (ms)"
		'
		'TextBox1
		'
		Me.TextBox1.Location = New System.Drawing.Point(137, 46)
		Me.TextBox1.MaxLength = 8
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.TextBox1.Size = New System.Drawing.Size(140, 19)
		Me.TextBox1.TabIndex = 38
		Me.TextBox1.Text = "0"
		Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TextBox2
		'
		Me.TextBox2.Location = New System.Drawing.Point(137, 80)
		Me.TextBox2.MaxLength = 8
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Size = New System.Drawing.Size(140, 19)
		Me.TextBox2.TabIndex = 39
		Me.TextBox2.Text = "0"
		Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'SaveFileDialog1
		'
		Me.SaveFileDialog1.Title = "File"
		'
		'cmdBrowse
		'
		Me.cmdBrowse.Location = New System.Drawing.Point(204, 25)
		Me.cmdBrowse.Name = "cmdBrowse"
		Me.cmdBrowse.Size = New System.Drawing.Size(54, 25)
		Me.cmdBrowse.TabIndex = 41
		Me.cmdBrowse.Text = "参照"
		Me.cmdBrowse.UseVisualStyleBackColor = True
		'
		'txtLogFileName
		'
		Me.txtLogFileName.Location = New System.Drawing.Point(5, 36)
		Me.txtLogFileName.Name = "txtLogFileName"
		Me.txtLogFileName.Size = New System.Drawing.Size(186, 19)
		Me.txtLogFileName.TabIndex = 42
		Me.txtLogFileName.Text = "color.csv"
		'
		'txtBuffMax
		'
		Me.txtBuffMax.Location = New System.Drawing.Point(137, 114)
		Me.txtBuffMax.MaxLength = 8
		Me.txtBuffMax.Name = "txtBuffMax"
		Me.txtBuffMax.Size = New System.Drawing.Size(140, 19)
		Me.txtBuffMax.TabIndex = 44
		Me.txtBuffMax.Text = "512"
		Me.txtBuffMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Location = New System.Drawing.Point(34, 117)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(93, 12)
		Me.Label5.TabIndex = 43
		Me.Label5.Text = "バッファリミット (KB)"
		'
		'cmdBrowse2
		'
		Me.cmdBrowse2.Location = New System.Drawing.Point(204, 42)
		Me.cmdBrowse2.Name = "cmdBrowse2"
		Me.cmdBrowse2.Size = New System.Drawing.Size(54, 25)
		Me.cmdBrowse2.TabIndex = 46
		Me.cmdBrowse2.Text = "参照"
		Me.cmdBrowse2.UseVisualStyleBackColor = True
		Me.cmdBrowse2.Visible = False
		'
		'txtLogFileName2
		'
		Me.txtLogFileName2.Location = New System.Drawing.Point(5, 29)
		Me.txtLogFileName2.Name = "txtLogFileName2"
		Me.txtLogFileName2.Size = New System.Drawing.Size(186, 19)
		Me.txtLogFileName2.TabIndex = 47
		Me.txtLogFileName2.Text = "color.csv"
		Me.txtLogFileName2.Visible = False
		'
		'cmdStart2
		'
		Me.cmdStart2.BackColor = System.Drawing.SystemColors.Control
		Me.cmdStart2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdStart2.Location = New System.Drawing.Point(204, 14)
		Me.cmdStart2.Name = "cmdStart2"
		Me.cmdStart2.Size = New System.Drawing.Size(54, 22)
		Me.cmdStart2.TabIndex = 48
		Me.cmdStart2.Text = "取り込み"
		Me.cmdStart2.UseVisualStyleBackColor = False
		Me.cmdStart2.Visible = False
		'
		'OpenFileDialog1
		'
		Me.OpenFileDialog1.FileName = "OpenFileDialog1"
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.CheckBoxCsvFile)
		Me.GroupBox1.Controls.Add(Me.txtLogFileName)
		Me.GroupBox1.Controls.Add(Me.cmdBrowse)
		Me.GroupBox1.Location = New System.Drawing.Point(10, 293)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(267, 61)
		Me.GroupBox1.TabIndex = 49
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "CSVファイル出力"
		'
		'CheckBoxCsvFile
		'
		Me.CheckBoxCsvFile.AutoSize = True
		Me.CheckBoxCsvFile.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.CheckBoxCsvFile.Location = New System.Drawing.Point(12, 17)
		Me.CheckBoxCsvFile.Name = "CheckBoxCsvFile"
		Me.CheckBoxCsvFile.Size = New System.Drawing.Size(67, 16)
		Me.CheckBoxCsvFile.TabIndex = 43
		Me.CheckBoxCsvFile.Text = "出力する"
		Me.CheckBoxCsvFile.UseVisualStyleBackColor = True
		'
		'cmdStop
		'
		Me.cmdStop.Location = New System.Drawing.Point(205, 192)
		Me.cmdStop.Name = "cmdStop"
		Me.cmdStop.Size = New System.Drawing.Size(72, 23)
		Me.cmdStop.TabIndex = 50
		Me.cmdStop.Text = "停止"
		Me.cmdStop.UseVisualStyleBackColor = True
		'
		'TrackBarScale
		'
		Me.TrackBarScale.Location = New System.Drawing.Point(11, 13)
		Me.TrackBarScale.Minimum = 1
		Me.TrackBarScale.Name = "TrackBarScale"
		Me.TrackBarScale.Size = New System.Drawing.Size(243, 45)
		Me.TrackBarScale.TabIndex = 53
		Me.TrackBarScale.TickStyle = System.Windows.Forms.TickStyle.TopLeft
		Me.TrackBarScale.Value = 10
		'
		'LabelScale
		'
		Me.LabelScale.AutoSize = True
		Me.LabelScale.Location = New System.Drawing.Point(103, 43)
		Me.LabelScale.Name = "LabelScale"
		Me.LabelScale.Size = New System.Drawing.Size(35, 12)
		Me.LabelScale.TabIndex = 54
		Me.LabelScale.Text = "64000"
		Me.LabelScale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'groupbox3
		'
		Me.groupbox3.Controls.Add(Me.cmdStart2)
		Me.groupbox3.Controls.Add(Me.cmdBrowse2)
		Me.groupbox3.Controls.Add(Me.txtLogFileName2)
		Me.groupbox3.Location = New System.Drawing.Point(10, 367)
		Me.groupbox3.Name = "groupbox3"
		Me.groupbox3.Size = New System.Drawing.Size(266, 70)
		Me.groupbox3.TabIndex = 55
		Me.groupbox3.TabStop = False
		Me.groupbox3.Text = "CSVファイル入力"
		Me.groupbox3.Visible = False
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.LabelScale)
		Me.GroupBox2.Controls.Add(Me.TrackBarScale)
		Me.GroupBox2.Location = New System.Drawing.Point(10, 216)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(266, 64)
		Me.GroupBox2.TabIndex = 56
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "表示データ数"
		'
		'ChartSensor
		'
		Me.ChartSensor.BackColor = System.Drawing.Color.Transparent
		Me.ChartSensor.BorderlineWidth = 5
		ChartArea1.BorderColor = System.Drawing.Color.Maroon
		ChartArea1.Name = "ChartArea1"
		Me.ChartSensor.ChartAreas.Add(ChartArea1)
		Legend1.Name = "Legend1"
		Me.ChartSensor.Legends.Add(Legend1)
		Me.ChartSensor.Location = New System.Drawing.Point(288, 10)
		Me.ChartSensor.Name = "ChartSensor"
		Series1.ChartArea = "ChartArea1"
		Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
		Series1.Legend = "Legend1"
		Series1.Name = "Series1"
		Me.ChartSensor.Series.Add(Series1)
		Me.ChartSensor.Size = New System.Drawing.Size(671, 283)
		Me.ChartSensor.TabIndex = 57
		Me.ChartSensor.Text = "Chart1"
		'
		'ChartGain
		'
		Me.ChartGain.BackColor = System.Drawing.Color.Transparent
		Me.ChartGain.BorderlineColor = System.Drawing.Color.Black
		ChartArea2.Name = "ChartArea1"
		Me.ChartGain.ChartAreas.Add(ChartArea2)
		Legend2.Name = "Legend1"
		Me.ChartGain.Legends.Add(Legend2)
		Me.ChartGain.Location = New System.Drawing.Point(288, 282)
		Me.ChartGain.Name = "ChartGain"
		Series2.ChartArea = "ChartArea1"
		Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
		Series2.Legend = "Legend1"
		Series2.Name = "Series1"
		Me.ChartGain.Series.Add(Series2)
		Me.ChartGain.Size = New System.Drawing.Size(671, 198)
		Me.ChartGain.TabIndex = 58
		Me.ChartGain.Text = "Chart2"
		'
		'frmSensorMeasHist
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(971, 512)
		Me.Controls.Add(Me.ChartGain)
		Me.Controls.Add(Me.ChartSensor)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.cmdStop)
		Me.Controls.Add(Me.txtBuffMax)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.TextBox2)
		Me.Controls.Add(Me.TextBox1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.txtPrinterName)
		Me.Controls.Add(Me.cmdStart)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.groupbox3)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Location = New System.Drawing.Point(4, 30)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(977, 540)
		Me.MinimizeBox = False
		Me.MinimumSize = New System.Drawing.Size(977, 540)
		Me.Name = "frmSensorMeasHist"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Sensor Measured Value"
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		CType(Me.TrackBarScale, System.ComponentModel.ISupportInitialize).EndInit()
		Me.groupbox3.ResumeLayout(False)
		Me.groupbox3.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		CType(Me.ChartSensor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ChartGain, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
