<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgMonitorConfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label_Unit = New System.Windows.Forms.Label
        Me.TextBox_Repeat = New System.Windows.Forms.TextBox
        Me.ComboBox_RepeatType = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox_Interval = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TrackBar_Interval = New System.Windows.Forms.TrackBar
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox_FileName = New System.Windows.Forms.TextBox
        Me.TextBox_FilePath = New System.Windows.Forms.TextBox
        Me.Button_FilePath = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBar_Interval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(106, 229)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(287, 27)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(38, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(181, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label_Unit)
        Me.GroupBox1.Controls.Add(Me.TextBox_Repeat)
        Me.GroupBox1.Controls.Add(Me.ComboBox_RepeatType)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(465, 49)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Measurement duration"
        '
        'Label_Unit
        '
        Me.Label_Unit.Location = New System.Drawing.Point(303, 18)
        Me.Label_Unit.Name = "Label_Unit"
        Me.Label_Unit.Size = New System.Drawing.Size(57, 19)
        Me.Label_Unit.TabIndex = 2
        Me.Label_Unit.Text = "sec"
        Me.Label_Unit.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox_Repeat
        '
        Me.TextBox_Repeat.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Repeat.Location = New System.Drawing.Point(242, 18)
        Me.TextBox_Repeat.Name = "TextBox_Repeat"
        Me.TextBox_Repeat.Size = New System.Drawing.Size(56, 19)
        Me.TextBox_Repeat.TabIndex = 1
        Me.TextBox_Repeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox_RepeatType
        '
        Me.ComboBox_RepeatType.FormattingEnabled = True
        Me.ComboBox_RepeatType.Items.AddRange(New Object() {"Count", "Monitoring Time", "Forever"})
        Me.ComboBox_RepeatType.Location = New System.Drawing.Point(104, 17)
        Me.ComboBox_RepeatType.Name = "ComboBox_RepeatType"
        Me.ComboBox_RepeatType.Size = New System.Drawing.Size(114, 20)
        Me.ComboBox_RepeatType.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox_Interval)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TrackBar_Interval)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 63)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(465, 57)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Interval"
        '
        'TextBox_Interval
        '
        Me.TextBox_Interval.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Interval.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Interval.Enabled = False
        Me.TextBox_Interval.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox_Interval.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox_Interval.Location = New System.Drawing.Point(369, 28)
        Me.TextBox_Interval.Name = "TextBox_Interval"
        Me.TextBox_Interval.Size = New System.Drawing.Size(34, 12)
        Me.TextBox_Interval.TabIndex = 2
        Me.TextBox_Interval.TabStop = False
        Me.TextBox_Interval.Text = "10"
        Me.TextBox_Interval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(403, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "msec"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar_Interval
        '
        Me.TrackBar_Interval.AutoSize = False
        Me.TrackBar_Interval.Location = New System.Drawing.Point(68, 15)
        Me.TrackBar_Interval.Maximum = 100
        Me.TrackBar_Interval.Minimum = 5
        Me.TrackBar_Interval.Name = "TrackBar_Interval"
        Me.TrackBar_Interval.Size = New System.Drawing.Size(301, 34)
        Me.TrackBar_Interval.TabIndex = 0
        Me.TrackBar_Interval.TickFrequency = 10
        Me.TrackBar_Interval.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar_Interval.Value = 50
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox_FileName)
        Me.GroupBox3.Controls.Add(Me.TextBox_FilePath)
        Me.GroupBox3.Controls.Add(Me.Button_FilePath)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 125)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(465, 99)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Output file"
        '
        'TextBox_FileName
        '
        Me.TextBox_FileName.Location = New System.Drawing.Point(11, 67)
        Me.TextBox_FileName.Name = "TextBox_FileName"
        Me.TextBox_FileName.Size = New System.Drawing.Size(237, 19)
        Me.TextBox_FileName.TabIndex = 0
        '
        'TextBox_FilePath
        '
        Me.TextBox_FilePath.Location = New System.Drawing.Point(11, 30)
        Me.TextBox_FilePath.Name = "TextBox_FilePath"
        Me.TextBox_FilePath.Size = New System.Drawing.Size(385, 19)
        Me.TextBox_FilePath.TabIndex = 0
        '
        'Button_FilePath
        '
        Me.Button_FilePath.Location = New System.Drawing.Point(402, 28)
        Me.Button_FilePath.Name = "Button_FilePath"
        Me.Button_FilePath.Size = New System.Drawing.Size(50, 23)
        Me.Button_FilePath.TabIndex = 2
        Me.Button_FilePath.Text = "Path..."
        Me.Button_FilePath.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(247, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 26)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = """$DATE"" is replaced with current time. (YYYYMMDD-hhmm)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "File name"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Path"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DlgMonitorConfig
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(485, 261)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(491, 289)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(491, 289)
        Me.Name = "DlgMonitorConfig"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Log Monitor Config"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TrackBar_Interval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_RepeatType As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Unit As System.Windows.Forms.Label
    Friend WithEvents TextBox_Repeat As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar_Interval As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_FilePath As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Interval As System.Windows.Forms.TextBox
    Friend WithEvents Button_FilePath As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_FileName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
