<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPageCountMonitor
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label_LED = New System.Windows.Forms.Label()
        Me.Button_Start = New System.Windows.Forms.Button()
        Me.Button_Stop = New System.Windows.Forms.Button()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.Label_MediaFull = New System.Windows.Forms.Label()
        Me.Label_MediaHalf = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_PageM = New System.Windows.Forms.Label()
        Me.Label_PageP = New System.Windows.Forms.Label()
        Me.Label_PageB = New System.Windows.Forms.Label()
        Me.Label_PageA = New System.Windows.Forms.Label()
        Me.Label_PageL = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label_Status = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button_FileDialog = New System.Windows.Forms.Button()
        Me.TextBox_Filename = New System.Windows.Forms.TextBox()
        Me.CheckBox_SaveCSV = New System.Windows.Forms.CheckBox()
        Me.TextBox_SamplingRate = New System.Windows.Forms.TextBox()
        Me.TrackBar_SamplingHz = New System.Windows.Forms.TrackBar()
        Me.Timer_Monitor = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_LED = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Frame4.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBar_SamplingHz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_LED
        '
        Me.Label_LED.BackColor = System.Drawing.Color.DarkGray
        Me.Label_LED.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_LED.Location = New System.Drawing.Point(157, 192)
        Me.Label_LED.Name = "Label_LED"
        Me.Label_LED.Size = New System.Drawing.Size(80, 5)
        Me.Label_LED.TabIndex = 43
        '
        'Button_Start
        '
        Me.Button_Start.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Start.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Start.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Start.Location = New System.Drawing.Point(138, 201)
        Me.Button_Start.Name = "Button_Start"
        Me.Button_Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_Start.Size = New System.Drawing.Size(118, 27)
        Me.Button_Start.TabIndex = 42
        Me.Button_Start.Text = "Start"
        Me.Button_Start.UseVisualStyleBackColor = False
        '
        'Button_Stop
        '
        Me.Button_Stop.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Stop.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Stop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Stop.Location = New System.Drawing.Point(262, 201)
        Me.Button_Stop.Name = "Button_Stop"
        Me.Button_Stop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_Stop.Size = New System.Drawing.Size(118, 27)
        Me.Button_Stop.TabIndex = 41
        Me.Button_Stop.Text = "Stop"
        Me.Button_Stop.UseVisualStyleBackColor = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.Label_MediaFull)
        Me.Frame4.Controls.Add(Me.Label_MediaHalf)
        Me.Frame4.Controls.Add(Me.Label31)
        Me.Frame4.Controls.Add(Me.Label30)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Frame4.Location = New System.Drawing.Point(13, 169)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(117, 71)
        Me.Frame4.TabIndex = 45
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Media"
        '
        'Label_MediaFull
        '
        Me.Label_MediaFull.BackColor = System.Drawing.SystemColors.Window
        Me.Label_MediaFull.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaFull.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_MediaFull.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_MediaFull.Location = New System.Drawing.Point(46, 20)
        Me.Label_MediaFull.Name = "Label_MediaFull"
        Me.Label_MediaFull.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_MediaFull.Size = New System.Drawing.Size(53, 17)
        Me.Label_MediaFull.TabIndex = 34
        Me.Label_MediaFull.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MediaHalf
        '
        Me.Label_MediaHalf.BackColor = System.Drawing.SystemColors.Window
        Me.Label_MediaHalf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaHalf.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_MediaHalf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_MediaHalf.Location = New System.Drawing.Point(46, 45)
        Me.Label_MediaHalf.Name = "Label_MediaHalf"
        Me.Label_MediaHalf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_MediaHalf.Size = New System.Drawing.Size(53, 17)
        Me.Label_MediaHalf.TabIndex = 33
        Me.Label_MediaHalf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(14, 47)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(28, 12)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "Half:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(18, 22)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(26, 12)
        Me.Label30.TabIndex = 19
        Me.Label30.Text = "Full:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.Controls.Add(Me.Label9)
        Me.Frame1.Controls.Add(Me.Label8)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label_PageM)
        Me.Frame1.Controls.Add(Me.Label_PageP)
        Me.Frame1.Controls.Add(Me.Label_PageB)
        Me.Frame1.Controls.Add(Me.Label_PageA)
        Me.Frame1.Controls.Add(Me.Label_PageL)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Frame1.Location = New System.Drawing.Point(12, 12)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(120, 151)
        Me.Frame1.TabIndex = 44
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Paper"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(28, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(16, 12)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "M:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(30, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(14, 12)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "P:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(29, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(15, 12)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "B:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(29, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(15, 12)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "A:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(31, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(13, 12)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "L:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_PageM
        '
        Me.Label_PageM.BackColor = System.Drawing.SystemColors.Window
        Me.Label_PageM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PageM.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_PageM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_PageM.Location = New System.Drawing.Point(46, 122)
        Me.Label_PageM.Name = "Label_PageM"
        Me.Label_PageM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_PageM.Size = New System.Drawing.Size(53, 17)
        Me.Label_PageM.TabIndex = 6
        Me.Label_PageM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PageP
        '
        Me.Label_PageP.BackColor = System.Drawing.SystemColors.Window
        Me.Label_PageP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PageP.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_PageP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_PageP.Location = New System.Drawing.Point(46, 95)
        Me.Label_PageP.Name = "Label_PageP"
        Me.Label_PageP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_PageP.Size = New System.Drawing.Size(53, 17)
        Me.Label_PageP.TabIndex = 6
        Me.Label_PageP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PageB
        '
        Me.Label_PageB.BackColor = System.Drawing.SystemColors.Window
        Me.Label_PageB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PageB.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_PageB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_PageB.Location = New System.Drawing.Point(46, 70)
        Me.Label_PageB.Name = "Label_PageB"
        Me.Label_PageB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_PageB.Size = New System.Drawing.Size(53, 17)
        Me.Label_PageB.TabIndex = 5
        Me.Label_PageB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PageA
        '
        Me.Label_PageA.BackColor = System.Drawing.SystemColors.Window
        Me.Label_PageA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PageA.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_PageA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_PageA.Location = New System.Drawing.Point(46, 45)
        Me.Label_PageA.Name = "Label_PageA"
        Me.Label_PageA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_PageA.Size = New System.Drawing.Size(53, 17)
        Me.Label_PageA.TabIndex = 4
        Me.Label_PageA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PageL
        '
        Me.Label_PageL.BackColor = System.Drawing.SystemColors.Window
        Me.Label_PageL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PageL.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_PageL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_PageL.Location = New System.Drawing.Point(46, 20)
        Me.Label_PageL.Name = "Label_PageL"
        Me.Label_PageL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_PageL.Size = New System.Drawing.Size(53, 17)
        Me.Label_PageL.TabIndex = 3
        Me.Label_PageL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label_Status)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox1.Location = New System.Drawing.Point(138, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(355, 33)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Status"
        '
        'Label_Status
        '
        Me.Label_Status.BackColor = System.Drawing.SystemColors.Window
        Me.Label_Status.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Status.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_Status.Location = New System.Drawing.Point(51, 12)
        Me.Label_Status.Name = "Label_Status"
        Me.Label_Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_Status.Size = New System.Drawing.Size(293, 18)
        Me.Label_Status.TabIndex = 3
        Me.Label_Status.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Button_FileDialog)
        Me.GroupBox2.Controls.Add(Me.TextBox_Filename)
        Me.GroupBox2.Controls.Add(Me.CheckBox_SaveCSV)
        Me.GroupBox2.Controls.Add(Me.TextBox_SamplingRate)
        Me.GroupBox2.Controls.Add(Me.TrackBar_SamplingHz)
        Me.GroupBox2.Location = New System.Drawing.Point(138, 53)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(361, 126)
        Me.GroupBox2.TabIndex = 50
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Monitor setting"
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
        'TextBox_SamplingRate
        '
        Me.TextBox_SamplingRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_SamplingRate.Location = New System.Drawing.Point(297, 20)
        Me.TextBox_SamplingRate.Name = "TextBox_SamplingRate"
        Me.TextBox_SamplingRate.ReadOnly = True
        Me.TextBox_SamplingRate.Size = New System.Drawing.Size(58, 12)
        Me.TextBox_SamplingRate.TabIndex = 43
        Me.TextBox_SamplingRate.Text = "500ms"
        Me.TextBox_SamplingRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrackBar_SamplingHz
        '
        Me.TrackBar_SamplingHz.Location = New System.Drawing.Point(112, 18)
        Me.TrackBar_SamplingHz.Maximum = 20
        Me.TrackBar_SamplingHz.Minimum = 1
        Me.TrackBar_SamplingHz.Name = "TrackBar_SamplingHz"
        Me.TrackBar_SamplingHz.Size = New System.Drawing.Size(179, 45)
        Me.TrackBar_SamplingHz.TabIndex = 42
        Me.TrackBar_SamplingHz.Value = 10
        '
        'Timer_Monitor
        '
        Me.Timer_Monitor.Interval = 500
        '
        'Timer_LED
        '
        Me.Timer_LED.Interval = 80
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(386, 201)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 27)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "Count All Clear"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmPageCountMonitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(512, 249)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Label_LED)
        Me.Controls.Add(Me.Button_Start)
        Me.Controls.Add(Me.Button_Stop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmPageCountMonitor"
        Me.Text = "frmPageCountMonitor"
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TrackBar_SamplingHz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_LED As System.Windows.Forms.Label
    Public WithEvents Button_Start As System.Windows.Forms.Button
    Public WithEvents Button_Stop As System.Windows.Forms.Button
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents Label_MediaFull As System.Windows.Forms.Label
    Public WithEvents Label_MediaHalf As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label_PageM As System.Windows.Forms.Label
    Public WithEvents Label_PageP As System.Windows.Forms.Label
    Public WithEvents Label_PageB As System.Windows.Forms.Label
    Public WithEvents Label_PageA As System.Windows.Forms.Label
    Public WithEvents Label_PageL As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents Label_Status As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button_FileDialog As System.Windows.Forms.Button
    Friend WithEvents TextBox_Filename As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_SaveCSV As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_SamplingRate As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar_SamplingHz As System.Windows.Forms.TrackBar
    Friend WithEvents Timer_Monitor As System.Windows.Forms.Timer
    Friend WithEvents Timer_LED As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
