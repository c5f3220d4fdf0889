<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupCWD
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_OutputFile = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_CWDChecksum300 = New System.Windows.Forms.Label()
        Me.Label_CWDChecksum600 = New System.Windows.Forms.Label()
        Me.Label_CWDChecksum610 = New System.Windows.Forms.Label()
        Me.CheckBox_CWD300 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_CWD600 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_CWD610 = New System.Windows.Forms.CheckBox()
        Me.Button_SendToPrinter = New System.Windows.Forms.Button()
        Me.Button_OutputAndSend = New System.Windows.Forms.Button()
        Me.Button_CWDOpen300 = New System.Windows.Forms.Button()
        Me.Button_CWDOpen600 = New System.Windows.Forms.Button()
        Me.Button_CWDOpen610 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_CWDModel = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_CWDFile300 = New System.Windows.Forms.Label()
        Me.Label_CWDFile600 = New System.Windows.Forms.Label()
        Me.Label_CWDFile610 = New System.Windows.Forms.Label()
        Me.Button_CWDVerify = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_CWDVerify610 = New System.Windows.Forms.Label()
        Me.Label_CWDVerify600 = New System.Windows.Forms.Label()
        Me.Label_CWDVerify300 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_OutputFile
        '
        Me.Button_OutputFile.BackColor = System.Drawing.SystemColors.Control
        Me.Button_OutputFile.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button_OutputFile.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_OutputFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_OutputFile.Location = New System.Drawing.Point(167, 142)
        Me.Button_OutputFile.Name = "Button_OutputFile"
        Me.Button_OutputFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_OutputFile.Size = New System.Drawing.Size(149, 44)
        Me.Button_OutputFile.TabIndex = 2
        Me.Button_OutputFile.Text = "Output to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   encryped CWD file"
        Me.Button_OutputFile.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(591, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(58, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Checksum"
        '
        'Label_CWDChecksum300
        '
        Me.Label_CWDChecksum300.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDChecksum300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChecksum300.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDChecksum300.Location = New System.Drawing.Point(600, 33)
        Me.Label_CWDChecksum300.Name = "Label_CWDChecksum300"
        Me.Label_CWDChecksum300.Size = New System.Drawing.Size(46, 20)
        Me.Label_CWDChecksum300.TabIndex = 5
        Me.Label_CWDChecksum300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CWDChecksum600
        '
        Me.Label_CWDChecksum600.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDChecksum600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChecksum600.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDChecksum600.Location = New System.Drawing.Point(600, 70)
        Me.Label_CWDChecksum600.Name = "Label_CWDChecksum600"
        Me.Label_CWDChecksum600.Size = New System.Drawing.Size(46, 20)
        Me.Label_CWDChecksum600.TabIndex = 5
        Me.Label_CWDChecksum600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CWDChecksum610
        '
        Me.Label_CWDChecksum610.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDChecksum610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChecksum610.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDChecksum610.Location = New System.Drawing.Point(600, 106)
        Me.Label_CWDChecksum610.Name = "Label_CWDChecksum610"
        Me.Label_CWDChecksum610.Size = New System.Drawing.Size(46, 20)
        Me.Label_CWDChecksum610.TabIndex = 5
        Me.Label_CWDChecksum610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox_CWD300
        '
        Me.CheckBox_CWD300.AutoSize = True
        Me.CheckBox_CWD300.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox_CWD300.Location = New System.Drawing.Point(68, 35)
        Me.CheckBox_CWD300.Name = "CheckBox_CWD300"
        Me.CheckBox_CWD300.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox_CWD300.TabIndex = 8
        Me.CheckBox_CWD300.Text = "300"
        Me.CheckBox_CWD300.UseVisualStyleBackColor = True
        '
        'CheckBox_CWD600
        '
        Me.CheckBox_CWD600.AutoSize = True
        Me.CheckBox_CWD600.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox_CWD600.Location = New System.Drawing.Point(68, 72)
        Me.CheckBox_CWD600.Name = "CheckBox_CWD600"
        Me.CheckBox_CWD600.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox_CWD600.TabIndex = 8
        Me.CheckBox_CWD600.Text = "600"
        Me.CheckBox_CWD600.UseVisualStyleBackColor = True
        '
        'CheckBox_CWD610
        '
        Me.CheckBox_CWD610.AutoSize = True
        Me.CheckBox_CWD610.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox_CWD610.Location = New System.Drawing.Point(68, 108)
        Me.CheckBox_CWD610.Name = "CheckBox_CWD610"
        Me.CheckBox_CWD610.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox_CWD610.TabIndex = 8
        Me.CheckBox_CWD610.Text = "610"
        Me.CheckBox_CWD610.UseVisualStyleBackColor = True
        '
        'Button_SendToPrinter
        '
        Me.Button_SendToPrinter.BackColor = System.Drawing.SystemColors.Control
        Me.Button_SendToPrinter.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button_SendToPrinter.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SendToPrinter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_SendToPrinter.Location = New System.Drawing.Point(324, 142)
        Me.Button_SendToPrinter.Name = "Button_SendToPrinter"
        Me.Button_SendToPrinter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_SendToPrinter.Size = New System.Drawing.Size(134, 44)
        Me.Button_SendToPrinter.TabIndex = 2
        Me.Button_SendToPrinter.Text = "Send to printer"
        Me.Button_SendToPrinter.UseVisualStyleBackColor = False
        '
        'Button_OutputAndSend
        '
        Me.Button_OutputAndSend.BackColor = System.Drawing.SystemColors.Control
        Me.Button_OutputAndSend.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button_OutputAndSend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_OutputAndSend.Location = New System.Drawing.Point(466, 142)
        Me.Button_OutputAndSend.Name = "Button_OutputAndSend"
        Me.Button_OutputAndSend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_OutputAndSend.Size = New System.Drawing.Size(182, 44)
        Me.Button_OutputAndSend.TabIndex = 2
        Me.Button_OutputAndSend.Text = "Output to encrypted CWD file " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    with send to printer"
        Me.Button_OutputAndSend.UseVisualStyleBackColor = False
        '
        'Button_CWDOpen300
        '
        Me.Button_CWDOpen300.Location = New System.Drawing.Point(6, 27)
        Me.Button_CWDOpen300.Name = "Button_CWDOpen300"
        Me.Button_CWDOpen300.Size = New System.Drawing.Size(54, 33)
        Me.Button_CWDOpen300.TabIndex = 9
        Me.Button_CWDOpen300.Text = "Open"
        Me.Button_CWDOpen300.UseVisualStyleBackColor = True
        '
        'Button_CWDOpen600
        '
        Me.Button_CWDOpen600.Location = New System.Drawing.Point(6, 64)
        Me.Button_CWDOpen600.Name = "Button_CWDOpen600"
        Me.Button_CWDOpen600.Size = New System.Drawing.Size(54, 33)
        Me.Button_CWDOpen600.TabIndex = 9
        Me.Button_CWDOpen600.Text = "Open"
        Me.Button_CWDOpen600.UseVisualStyleBackColor = True
        '
        'Button_CWDOpen610
        '
        Me.Button_CWDOpen610.Location = New System.Drawing.Point(6, 100)
        Me.Button_CWDOpen610.Name = "Button_CWDOpen610"
        Me.Button_CWDOpen610.Size = New System.Drawing.Size(54, 33)
        Me.Button_CWDOpen610.TabIndex = 9
        Me.Button_CWDOpen610.Text = "Open"
        Me.Button_CWDOpen610.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox_CWDModel)
        Me.GroupBox1.Controls.Add(Me.Button_CWDOpen300)
        Me.GroupBox1.Controls.Add(Me.Button_CWDOpen610)
        Me.GroupBox1.Controls.Add(Me.Button_SendToPrinter)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Button_OutputAndSend)
        Me.GroupBox1.Controls.Add(Me.Button_OutputFile)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Button_CWDOpen600)
        Me.GroupBox1.Controls.Add(Me.Label_CWDFile300)
        Me.GroupBox1.Controls.Add(Me.Label_CWDChecksum300)
        Me.GroupBox1.Controls.Add(Me.Label_CWDFile600)
        Me.GroupBox1.Controls.Add(Me.Label_CWDChecksum600)
        Me.GroupBox1.Controls.Add(Me.CheckBox_CWD610)
        Me.GroupBox1.Controls.Add(Me.Label_CWDFile610)
        Me.GroupBox1.Controls.Add(Me.Label_CWDChecksum610)
        Me.GroupBox1.Controls.Add(Me.CheckBox_CWD600)
        Me.GroupBox1.Controls.Add(Me.CheckBox_CWD300)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(664, 192)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input raw CWD files"
        '
        'ComboBox_CWDModel
        '
        Me.ComboBox_CWDModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_CWDModel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_CWDModel.FormattingEnabled = True
        Me.ComboBox_CWDModel.Items.AddRange(New Object() {"DS621(CEWE)", "DP-DS620(DNP)", "CX20(CSJ)"})
        Me.ComboBox_CWDModel.Location = New System.Drawing.Point(6, 153)
        Me.ComboBox_CWDModel.Name = "ComboBox_CWDModel"
        Me.ComboBox_CWDModel.Size = New System.Drawing.Size(140, 23)
        Me.ComboBox_CWDModel.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(11, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(44, 15)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Model"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(124, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(85, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "CWD file name "
        '
        'Label_CWDFile300
        '
        Me.Label_CWDFile300.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDFile300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDFile300.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDFile300.Location = New System.Drawing.Point(119, 33)
        Me.Label_CWDFile300.Name = "Label_CWDFile300"
        Me.Label_CWDFile300.Size = New System.Drawing.Size(478, 20)
        Me.Label_CWDFile300.TabIndex = 5
        Me.Label_CWDFile300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_CWDFile600
        '
        Me.Label_CWDFile600.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDFile600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDFile600.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDFile600.Location = New System.Drawing.Point(119, 70)
        Me.Label_CWDFile600.Name = "Label_CWDFile600"
        Me.Label_CWDFile600.Size = New System.Drawing.Size(478, 20)
        Me.Label_CWDFile600.TabIndex = 5
        Me.Label_CWDFile600.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_CWDFile610
        '
        Me.Label_CWDFile610.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDFile610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDFile610.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDFile610.Location = New System.Drawing.Point(119, 106)
        Me.Label_CWDFile610.Name = "Label_CWDFile610"
        Me.Label_CWDFile610.Size = New System.Drawing.Size(478, 20)
        Me.Label_CWDFile610.TabIndex = 5
        Me.Label_CWDFile610.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_CWDVerify
        '
        Me.Button_CWDVerify.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CWDVerify.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button_CWDVerify.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_CWDVerify.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_CWDVerify.Location = New System.Drawing.Point(40, 35)
        Me.Button_CWDVerify.Name = "Button_CWDVerify"
        Me.Button_CWDVerify.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_CWDVerify.Size = New System.Drawing.Size(176, 31)
        Me.Button_CWDVerify.TabIndex = 2
        Me.Button_CWDVerify.Text = "Compare Checksum"
        Me.Button_CWDVerify.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button_CWDVerify)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label_CWDVerify610)
        Me.GroupBox2.Controls.Add(Me.Label_CWDVerify600)
        Me.GroupBox2.Controls.Add(Me.Label_CWDVerify300)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 214)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(664, 83)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Verify (To confirmed only files that have been checked)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(484, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(32, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "610"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(367, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(32, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "600"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(250, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "300"
        '
        'Label_CWDVerify610
        '
        Me.Label_CWDVerify610.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDVerify610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDVerify610.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDVerify610.Location = New System.Drawing.Point(522, 39)
        Me.Label_CWDVerify610.Name = "Label_CWDVerify610"
        Me.Label_CWDVerify610.Size = New System.Drawing.Size(65, 25)
        Me.Label_CWDVerify610.TabIndex = 5
        Me.Label_CWDVerify610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CWDVerify600
        '
        Me.Label_CWDVerify600.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDVerify600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDVerify600.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDVerify600.Location = New System.Drawing.Point(405, 39)
        Me.Label_CWDVerify600.Name = "Label_CWDVerify600"
        Me.Label_CWDVerify600.Size = New System.Drawing.Size(65, 25)
        Me.Label_CWDVerify600.TabIndex = 5
        Me.Label_CWDVerify600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CWDVerify300
        '
        Me.Label_CWDVerify300.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDVerify300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDVerify300.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDVerify300.Location = New System.Drawing.Point(288, 39)
        Me.Label_CWDVerify300.Name = "Label_CWDVerify300"
        Me.Label_CWDVerify300.Size = New System.Drawing.Size(65, 25)
        Me.Label_CWDVerify300.TabIndex = 5
        Me.Label_CWDVerify300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSetupCWD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(694, 314)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(700, 342)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(700, 342)
        Me.Name = "frmSetupCWD"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Setup of CWD Data"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Button_OutputFile As System.Windows.Forms.Button
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChecksum300 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChecksum600 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChecksum610 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_CWD300 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_CWD600 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_CWD610 As System.Windows.Forms.CheckBox
    Public WithEvents Button_SendToPrinter As System.Windows.Forms.Button
    Public WithEvents Button_OutputAndSend As System.Windows.Forms.Button
    Friend WithEvents Button_CWDOpen300 As System.Windows.Forms.Button
    Friend WithEvents Button_CWDOpen600 As System.Windows.Forms.Button
    Friend WithEvents Button_CWDOpen610 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Button_CWDVerify As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_CWDModel As System.Windows.Forms.ComboBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDFile300 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDFile600 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDFile610 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDVerify610 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDVerify600 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDVerify300 As System.Windows.Forms.Label
End Class
