<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUseSerialNo
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		MdiParent = frmMain
		frmMain.Show()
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
	Public WithEvents Button_Get As System.Windows.Forms.Button
	Public WithEvents Button_Set As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_Get = New System.Windows.Forms.Button
        Me.Button_Set = New System.Windows.Forms.Button
        Me.ComboBox_config = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_ISerial = New System.Windows.Forms.Label
        Me.Label_ProductID = New System.Windows.Forms.Label
        Me.Label_VenderID = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_Get
        '
        Me.Button_Get.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Get.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Get.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Get.Location = New System.Drawing.Point(236, 23)
        Me.Button_Get.Name = "Button_Get"
        Me.Button_Get.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_Get.Size = New System.Drawing.Size(88, 25)
        Me.Button_Get.TabIndex = 3
        Me.Button_Get.Text = "Get"
        Me.Button_Get.UseVisualStyleBackColor = False
        '
        'Button_Set
        '
        Me.Button_Set.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Set.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Set.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Set.Location = New System.Drawing.Point(236, 50)
        Me.Button_Set.Name = "Button_Set"
        Me.Button_Set.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_Set.Size = New System.Drawing.Size(88, 25)
        Me.Button_Set.TabIndex = 1
        Me.Button_Set.Text = "Setup"
        Me.Button_Set.UseVisualStyleBackColor = False
        '
        'ComboBox_config
        '
        Me.ComboBox_config.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_config.FormattingEnabled = True
        Me.ComboBox_config.Location = New System.Drawing.Point(120, 25)
        Me.ComboBox_config.Name = "ComboBox_config"
        Me.ComboBox_config.Size = New System.Drawing.Size(82, 20)
        Me.ComboBox_config.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(28, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 26)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Use USB iSerialNumber:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ISerial
        '
        Me.Label_ISerial.BackColor = System.Drawing.Color.White
        Me.Label_ISerial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ISerial.Location = New System.Drawing.Point(93, 81)
        Me.Label_ISerial.Name = "Label_ISerial"
        Me.Label_ISerial.Size = New System.Drawing.Size(245, 19)
        Me.Label_ISerial.TabIndex = 6
        Me.Label_ISerial.Text = "1345678901234567890132456789012"
        Me.Label_ISerial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_ProductID
        '
        Me.Label_ProductID.BackColor = System.Drawing.Color.White
        Me.Label_ProductID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ProductID.Location = New System.Drawing.Point(93, 53)
        Me.Label_ProductID.Name = "Label_ProductID"
        Me.Label_ProductID.Size = New System.Drawing.Size(67, 19)
        Me.Label_ProductID.TabIndex = 6
        Me.Label_ProductID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_VenderID
        '
        Me.Label_VenderID.BackColor = System.Drawing.Color.White
        Me.Label_VenderID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_VenderID.Location = New System.Drawing.Point(93, 26)
        Me.Label_VenderID.Name = "Label_VenderID"
        Me.Label_VenderID.Size = New System.Drawing.Size(67, 19)
        Me.Label_VenderID.TabIndex = 6
        Me.Label_VenderID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(32, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 12)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Vender ID:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(29, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 12)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Product ID:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(7, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 32)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "USB iSerialNumber:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label_VenderID)
        Me.GroupBox1.Controls.Add(Me.Label_ISerial)
        Me.GroupBox1.Controls.Add(Me.Label_ProductID)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 104)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(352, 118)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Printer iSerialNumber from USB Controller"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox_config)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Button_Get)
        Me.GroupBox2.Controls.Add(Me.Button_Set)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(353, 84)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Setup for USB iSerialNumber on printer"
        '
        'frmUseSerialNo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(372, 234)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(378, 262)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(378, 262)
        Me.Name = "frmUseSerialNo"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Setup USB iSerialNumber"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	Friend WithEvents ComboBox_config As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_ISerial As System.Windows.Forms.Label
    Friend WithEvents Label_ProductID As System.Windows.Forms.Label
    Friend WithEvents Label_VenderID As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
#End Region 
End Class
