<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmPrintSheetsCounter
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = DS2Tools.frmMain
        DS2Tools.frmMain.Show()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdClearB As System.Windows.Forms.Button
	Public WithEvents cmdClearA As System.Windows.Forms.Button
	Public WithEvents cmdGet As System.Windows.Forms.Button
	Public WithEvents labCounterB As System.Windows.Forms.Label
	Public WithEvents labCounterA As System.Windows.Forms.Label
	Public WithEvents labCounterL As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdClearB = New System.Windows.Forms.Button()
        Me.cmdClearA = New System.Windows.Forms.Button()
        Me.cmdGet = New System.Windows.Forms.Button()
        Me.labCounterB = New System.Windows.Forms.Label()
        Me.labCounterA = New System.Windows.Forms.Label()
        Me.labCounterL = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.labCounterMatte = New System.Windows.Forms.Label()
        Me.labCounterM = New System.Windows.Forms.Label()
        Me.cmdClearM = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdClearB
        '
        Me.cmdClearB.AutoSize = True
        Me.cmdClearB.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearB.Location = New System.Drawing.Point(189, 88)
        Me.cmdClearB.Name = "cmdClearB"
        Me.cmdClearB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearB.Size = New System.Drawing.Size(55, 22)
        Me.cmdClearB.TabIndex = 2
        Me.cmdClearB.Text = "Clear B"
        Me.cmdClearB.UseVisualStyleBackColor = False
        '
        'cmdClearA
        '
        Me.cmdClearA.AutoSize = True
        Me.cmdClearA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearA.Location = New System.Drawing.Point(189, 57)
        Me.cmdClearA.Name = "cmdClearA"
        Me.cmdClearA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearA.Size = New System.Drawing.Size(55, 22)
        Me.cmdClearA.TabIndex = 1
        Me.cmdClearA.Text = "Clear A"
        Me.cmdClearA.UseVisualStyleBackColor = False
        '
        'cmdGet
        '
        Me.cmdGet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGet.Location = New System.Drawing.Point(269, 86)
        Me.cmdGet.Name = "cmdGet"
        Me.cmdGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGet.Size = New System.Drawing.Size(89, 25)
        Me.cmdGet.TabIndex = 0
        Me.cmdGet.Text = "Get"
        Me.cmdGet.UseVisualStyleBackColor = False
        '
        'labCounterB
        '
        Me.labCounterB.BackColor = System.Drawing.SystemColors.Window
        Me.labCounterB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCounterB.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCounterB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labCounterB.Location = New System.Drawing.Point(106, 90)
        Me.labCounterB.Name = "labCounterB"
        Me.labCounterB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCounterB.Size = New System.Drawing.Size(77, 17)
        Me.labCounterB.TabIndex = 8
        Me.labCounterB.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labCounterA
        '
        Me.labCounterA.BackColor = System.Drawing.SystemColors.Window
        Me.labCounterA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCounterA.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCounterA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labCounterA.Location = New System.Drawing.Point(106, 59)
        Me.labCounterA.Name = "labCounterA"
        Me.labCounterA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCounterA.Size = New System.Drawing.Size(77, 17)
        Me.labCounterA.TabIndex = 7
        Me.labCounterA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labCounterL
        '
        Me.labCounterL.BackColor = System.Drawing.SystemColors.Window
        Me.labCounterL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCounterL.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCounterL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labCounterL.Location = New System.Drawing.Point(106, 27)
        Me.labCounterL.Name = "labCounterL"
        Me.labCounterL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCounterL.Size = New System.Drawing.Size(77, 17)
        Me.labCounterL.TabIndex = 6
        Me.labCounterL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(28, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(59, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Counter B:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(28, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(59, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Counter A:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(19, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(68, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Life counter:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(7, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(80, 12)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Matte Counter:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(27, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(60, 12)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Counter M:"
        '
        'labCounterMatte
        '
        Me.labCounterMatte.BackColor = System.Drawing.SystemColors.Window
        Me.labCounterMatte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCounterMatte.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCounterMatte.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labCounterMatte.Location = New System.Drawing.Point(106, 21)
        Me.labCounterMatte.Name = "labCounterMatte"
        Me.labCounterMatte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCounterMatte.Size = New System.Drawing.Size(77, 17)
        Me.labCounterMatte.TabIndex = 13
        Me.labCounterMatte.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labCounterM
        '
        Me.labCounterM.BackColor = System.Drawing.SystemColors.Window
        Me.labCounterM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCounterM.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCounterM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labCounterM.Location = New System.Drawing.Point(106, 52)
        Me.labCounterM.Name = "labCounterM"
        Me.labCounterM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCounterM.Size = New System.Drawing.Size(77, 17)
        Me.labCounterM.TabIndex = 14
        Me.labCounterM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdClearM
        '
        Me.cmdClearM.AutoSize = True
        Me.cmdClearM.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearM.Location = New System.Drawing.Point(189, 48)
        Me.cmdClearM.Name = "cmdClearM"
        Me.cmdClearM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearM.Size = New System.Drawing.Size(55, 22)
        Me.cmdClearM.TabIndex = 15
        Me.cmdClearM.Text = "Clear M"
        Me.cmdClearM.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdClearB)
        Me.GroupBox1.Controls.Add(Me.cmdClearA)
        Me.GroupBox1.Controls.Add(Me.labCounterB)
        Me.GroupBox1.Controls.Add(Me.labCounterA)
        Me.GroupBox1.Controls.Add(Me.labCounterL)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmdGet)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(372, 128)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.cmdClearM)
        Me.GroupBox2.Controls.Add(Me.labCounterM)
        Me.GroupBox2.Controls.Add(Me.labCounterMatte)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 141)
        Me.GroupBox2.MaximumSize = New System.Drawing.Size(372, 80)
        Me.GroupBox2.MinimumSize = New System.Drawing.Size(372, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(372, 80)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(269, 47)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(89, 25)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Get"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'frmPrintSheetsCounter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(394, 232)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 260)
        Me.MinimizeBox = False
        Me.Name = "frmPrintSheetsCounter"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents labCounterMatte As System.Windows.Forms.Label
    Public WithEvents labCounterM As System.Windows.Forms.Label
    Public WithEvents cmdClearM As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents Button1 As System.Windows.Forms.Button
#End Region 
End Class
