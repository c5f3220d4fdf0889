<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChecksum
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = frmMain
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
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_Get = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_CWDVersion300 = New System.Windows.Forms.Label
        Me.Label_CWDChecksum300 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label_CWDVersion600 = New System.Windows.Forms.Label
        Me.Label_CWDVersion610 = New System.Windows.Forms.Label
        Me.Label_CWDChecksum600 = New System.Windows.Forms.Label
        Me.Label_CWDChecksum610 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Button_Get
        '
        Me.Button_Get.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Get.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button_Get.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Get.Location = New System.Drawing.Point(297, 106)
        Me.Button_Get.Name = "Button_Get"
        Me.Button_Get.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_Get.Size = New System.Drawing.Size(74, 25)
        Me.Button_Get.TabIndex = 2
        Me.Button_Get.Text = "Get"
        Me.Button_Get.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(314, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(58, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Checksum"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(58, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(44, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Version"
        '
        'Label_CWDVersion300
        '
        Me.Label_CWDVersion300.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDVersion300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDVersion300.Location = New System.Drawing.Point(60, 25)
        Me.Label_CWDVersion300.Name = "Label_CWDVersion300"
        Me.Label_CWDVersion300.Size = New System.Drawing.Size(248, 20)
        Me.Label_CWDVersion300.TabIndex = 5
        Me.Label_CWDVersion300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_CWDChecksum300
        '
        Me.Label_CWDChecksum300.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDChecksum300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChecksum300.Location = New System.Drawing.Point(314, 25)
        Me.Label_CWDChecksum300.Name = "Label_CWDChecksum300"
        Me.Label_CWDChecksum300.Size = New System.Drawing.Size(56, 20)
        Me.Label_CWDChecksum300.TabIndex = 5
        Me.Label_CWDChecksum300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "300dpi:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "600dpi:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 12)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Slow:"
        '
        'Label_CWDVersion600
        '
        Me.Label_CWDVersion600.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDVersion600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDVersion600.Location = New System.Drawing.Point(60, 51)
        Me.Label_CWDVersion600.Name = "Label_CWDVersion600"
        Me.Label_CWDVersion600.Size = New System.Drawing.Size(248, 20)
        Me.Label_CWDVersion600.TabIndex = 5
        Me.Label_CWDVersion600.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_CWDVersion610
        '
        Me.Label_CWDVersion610.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDVersion610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDVersion610.Location = New System.Drawing.Point(60, 77)
        Me.Label_CWDVersion610.Name = "Label_CWDVersion610"
        Me.Label_CWDVersion610.Size = New System.Drawing.Size(248, 20)
        Me.Label_CWDVersion610.TabIndex = 5
        Me.Label_CWDVersion610.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_CWDChecksum600
        '
        Me.Label_CWDChecksum600.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDChecksum600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChecksum600.Location = New System.Drawing.Point(314, 51)
        Me.Label_CWDChecksum600.Name = "Label_CWDChecksum600"
        Me.Label_CWDChecksum600.Size = New System.Drawing.Size(56, 20)
        Me.Label_CWDChecksum600.TabIndex = 5
        Me.Label_CWDChecksum600.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_CWDChecksum610
        '
        Me.Label_CWDChecksum610.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDChecksum610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChecksum610.Location = New System.Drawing.Point(314, 77)
        Me.Label_CWDChecksum610.Name = "Label_CWDChecksum610"
        Me.Label_CWDChecksum610.Size = New System.Drawing.Size(56, 20)
        Me.Label_CWDChecksum610.TabIndex = 5
        Me.Label_CWDChecksum610.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmChecksum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(386, 140)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label_CWDChecksum610)
        Me.Controls.Add(Me.Label_CWDChecksum600)
        Me.Controls.Add(Me.Label_CWDChecksum300)
        Me.Controls.Add(Me.Label_CWDVersion610)
        Me.Controls.Add(Me.Label_CWDVersion600)
        Me.Controls.Add(Me.Label_CWDVersion300)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button_Get)
        Me.Controls.Add(Me.Label2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(392, 168)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(392, 168)
        Me.Name = "frmChecksum"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "CWD Version Check"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDVersion300 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChecksum300 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDVersion600 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDVersion610 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChecksum600 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChecksum610 As System.Windows.Forms.Label
#End Region
End Class
