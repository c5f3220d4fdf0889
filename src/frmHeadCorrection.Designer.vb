<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHeadCorrection
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームが Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents cmdHCDWrite As System.Windows.Forms.Button
	Friend WithEvents cmdHCDLoad As System.Windows.Forms.Button
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents cmdDRDLoad As System.Windows.Forms.Button
	Friend WithEvents cmdDRDWrite As System.Windows.Forms.Button
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Friend WithEvents txtCorBas610 As System.Windows.Forms.TextBox
	Friend WithEvents txtCorBas600 As System.Windows.Forms.TextBox
	Friend WithEvents txtCorBas300 As System.Windows.Forms.TextBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
	Public WithEvents cmdSetUp As System.Windows.Forms.Button
	Public WithEvents cmdGet As System.Windows.Forms.Button
	Public WithEvents txtProductName As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
	Public WithEvents Button3 As System.Windows.Forms.Button
	Public WithEvents Button4 As System.Windows.Forms.Button
	Public WithEvents txtHeadSerial As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
	Public WithEvents Button5 As System.Windows.Forms.Button
	Public WithEvents Button6 As System.Windows.Forms.Button
	Public WithEvents txtLotNo As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
	Public WithEvents Button7 As System.Windows.Forms.Button
	Public WithEvents Button8 As System.Windows.Forms.Button
	Public WithEvents txtResist As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
	Public WithEvents Button9 As System.Windows.Forms.Button
	Public WithEvents Button10 As System.Windows.Forms.Button
	Public WithEvents txtHeatElemNum As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
	Public WithEvents Button11 As System.Windows.Forms.Button
	Public WithEvents Button12 As System.Windows.Forms.Button
	Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
	Public WithEvents txtResRnk As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents Button_ExtGet As System.Windows.Forms.Button
	Friend WithEvents Button_ExtSet As System.Windows.Forms.Button
	Friend WithEvents txtExtCor610_1 As System.Windows.Forms.TextBox
	Friend WithEvents txtExtCor600_1 As System.Windows.Forms.TextBox
	Friend WithEvents txtExtCor300_1 As System.Windows.Forms.TextBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
	Public WithEvents Button13 As System.Windows.Forms.Button
	Public WithEvents Button14 As System.Windows.Forms.Button
	Public WithEvents txtHeadVer As System.Windows.Forms.TextBox
	Friend WithEvents txtExtCor610_2 As System.Windows.Forms.TextBox
	Friend WithEvents txtExtCor600_2 As System.Windows.Forms.TextBox
	Friend WithEvents txtExtCor300_2 As System.Windows.Forms.TextBox
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないで下さい。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.cmdHCDLoad = New System.Windows.Forms.Button
		Me.cmdHCDWrite = New System.Windows.Forms.Button
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.cmdDRDLoad = New System.Windows.Forms.Button
		Me.cmdDRDWrite = New System.Windows.Forms.Button
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.Button1 = New System.Windows.Forms.Button
		Me.Button2 = New System.Windows.Forms.Button
		Me.txtCorBas610 = New System.Windows.Forms.TextBox
		Me.txtCorBas600 = New System.Windows.Forms.TextBox
		Me.txtCorBas300 = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.cmdSetUp = New System.Windows.Forms.Button
		Me.cmdGet = New System.Windows.Forms.Button
		Me.txtProductName = New System.Windows.Forms.TextBox
		Me.GroupBox6 = New System.Windows.Forms.GroupBox
		Me.Button3 = New System.Windows.Forms.Button
		Me.Button4 = New System.Windows.Forms.Button
		Me.txtHeadSerial = New System.Windows.Forms.TextBox
		Me.GroupBox7 = New System.Windows.Forms.GroupBox
		Me.Button5 = New System.Windows.Forms.Button
		Me.Button6 = New System.Windows.Forms.Button
		Me.txtLotNo = New System.Windows.Forms.TextBox
		Me.GroupBox8 = New System.Windows.Forms.GroupBox
		Me.Button7 = New System.Windows.Forms.Button
		Me.Button8 = New System.Windows.Forms.Button
		Me.txtResist = New System.Windows.Forms.TextBox
		Me.GroupBox9 = New System.Windows.Forms.GroupBox
		Me.Button9 = New System.Windows.Forms.Button
		Me.Button10 = New System.Windows.Forms.Button
		Me.txtHeatElemNum = New System.Windows.Forms.TextBox
		Me.GroupBox10 = New System.Windows.Forms.GroupBox
		Me.txtResRnk = New System.Windows.Forms.TextBox
		Me.Button11 = New System.Windows.Forms.Button
		Me.Button12 = New System.Windows.Forms.Button
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.Button_ExtGet = New System.Windows.Forms.Button
		Me.Button_ExtSet = New System.Windows.Forms.Button
		Me.txtExtCor610_2 = New System.Windows.Forms.TextBox
		Me.txtExtCor600_2 = New System.Windows.Forms.TextBox
		Me.txtExtCor610_1 = New System.Windows.Forms.TextBox
		Me.txtExtCor600_1 = New System.Windows.Forms.TextBox
		Me.txtExtCor300_2 = New System.Windows.Forms.TextBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.txtExtCor300_1 = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.GroupBox11 = New System.Windows.Forms.GroupBox
		Me.Button13 = New System.Windows.Forms.Button
		Me.Button14 = New System.Windows.Forms.Button
		Me.txtHeadVer = New System.Windows.Forms.TextBox
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox4.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		Me.GroupBox6.SuspendLayout()
		Me.GroupBox7.SuspendLayout()
		Me.GroupBox8.SuspendLayout()
		Me.GroupBox9.SuspendLayout()
		Me.GroupBox10.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.GroupBox11.SuspendLayout()
		Me.SuspendLayout()
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.cmdHCDLoad)
		Me.GroupBox1.Controls.Add(Me.cmdHCDWrite)
		Me.GroupBox1.Location = New System.Drawing.Point(12, 334)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(238, 62)
		Me.GroupBox1.TabIndex = 5
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Head Correction Data (*.HCD)"
		'
		'cmdHCDLoad
		'
		Me.cmdHCDLoad.Location = New System.Drawing.Point(128, 16)
		Me.cmdHCDLoad.Name = "cmdHCDLoad"
		Me.cmdHCDLoad.Size = New System.Drawing.Size(97, 36)
		Me.cmdHCDLoad.TabIndex = 1
		Me.cmdHCDLoad.Text = "Load"
		Me.cmdHCDLoad.UseVisualStyleBackColor = True
		'
		'cmdHCDWrite
		'
		Me.cmdHCDWrite.Location = New System.Drawing.Point(9, 16)
		Me.cmdHCDWrite.Name = "cmdHCDWrite"
		Me.cmdHCDWrite.Size = New System.Drawing.Size(97, 36)
		Me.cmdHCDWrite.TabIndex = 0
		Me.cmdHCDWrite.Text = "Store"
		Me.cmdHCDWrite.UseVisualStyleBackColor = True
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.cmdDRDLoad)
		Me.GroupBox2.Controls.Add(Me.cmdDRDWrite)
		Me.GroupBox2.Location = New System.Drawing.Point(12, 258)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(238, 62)
		Me.GroupBox2.TabIndex = 4
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "Dot Resistance Data (*.DRD)"
		'
		'cmdDRDLoad
		'
		Me.cmdDRDLoad.Location = New System.Drawing.Point(128, 16)
		Me.cmdDRDLoad.Name = "cmdDRDLoad"
		Me.cmdDRDLoad.Size = New System.Drawing.Size(97, 36)
		Me.cmdDRDLoad.TabIndex = 1
		Me.cmdDRDLoad.Text = "Load"
		Me.cmdDRDLoad.UseVisualStyleBackColor = True
		'
		'cmdDRDWrite
		'
		Me.cmdDRDWrite.Location = New System.Drawing.Point(9, 16)
		Me.cmdDRDWrite.Name = "cmdDRDWrite"
		Me.cmdDRDWrite.Size = New System.Drawing.Size(97, 36)
		Me.cmdDRDWrite.TabIndex = 0
		Me.cmdDRDWrite.Text = "Store"
		Me.cmdDRDWrite.UseVisualStyleBackColor = True
		'
		'GroupBox4
		'
		Me.GroupBox4.Controls.Add(Me.Button1)
		Me.GroupBox4.Controls.Add(Me.Button2)
		Me.GroupBox4.Controls.Add(Me.txtCorBas610)
		Me.GroupBox4.Controls.Add(Me.txtCorBas600)
		Me.GroupBox4.Controls.Add(Me.txtCorBas300)
		Me.GroupBox4.Controls.Add(Me.Label3)
		Me.GroupBox4.Controls.Add(Me.Label2)
		Me.GroupBox4.Controls.Add(Me.Label1)
		Me.GroupBox4.Location = New System.Drawing.Point(256, 187)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Size = New System.Drawing.Size(238, 95)
		Me.GroupBox4.TabIndex = 9
		Me.GroupBox4.TabStop = False
		Me.GroupBox4.Text = "Correction Base"
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(161, 26)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(63, 26)
		Me.Button1.TabIndex = 3
		Me.Button1.Text = "Get"
		Me.Button1.UseVisualStyleBackColor = True
		'
		'Button2
		'
		Me.Button2.Location = New System.Drawing.Point(161, 57)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(63, 26)
		Me.Button2.TabIndex = 4
		Me.Button2.Text = "SetUp"
		Me.Button2.UseVisualStyleBackColor = True
		'
		'txtCorBas610
		'
		Me.txtCorBas610.Location = New System.Drawing.Point(90, 70)
		Me.txtCorBas610.MaxLength = 4
		Me.txtCorBas610.Name = "txtCorBas610"
		Me.txtCorBas610.Size = New System.Drawing.Size(42, 19)
		Me.txtCorBas610.TabIndex = 2
		Me.txtCorBas610.Text = "1234"
		Me.txtCorBas610.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtCorBas600
		'
		Me.txtCorBas600.Location = New System.Drawing.Point(90, 45)
		Me.txtCorBas600.MaxLength = 4
		Me.txtCorBas600.Name = "txtCorBas600"
		Me.txtCorBas600.Size = New System.Drawing.Size(42, 19)
		Me.txtCorBas600.TabIndex = 1
		Me.txtCorBas600.Text = "1234"
		Me.txtCorBas600.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtCorBas300
		'
		Me.txtCorBas300.Location = New System.Drawing.Point(90, 20)
		Me.txtCorBas300.MaxLength = 4
		Me.txtCorBas300.Name = "txtCorBas300"
		Me.txtCorBas300.Size = New System.Drawing.Size(42, 19)
		Me.txtCorBas300.TabIndex = 0
		Me.txtCorBas300.Text = "1234"
		Me.txtCorBas300.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(21, 73)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(60, 12)
		Me.Label3.TabIndex = 7
		Me.Label3.Text = "Low Speed"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(43, 48)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(38, 12)
		Me.Label2.TabIndex = 6
		Me.Label2.Text = "600dpi"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(43, 23)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(38, 12)
		Me.Label1.TabIndex = 5
		Me.Label1.Text = "300dpi"
		'
		'GroupBox5
		'
		Me.GroupBox5.Controls.Add(Me.cmdSetUp)
		Me.GroupBox5.Controls.Add(Me.cmdGet)
		Me.GroupBox5.Controls.Add(Me.txtProductName)
		Me.GroupBox5.Location = New System.Drawing.Point(12, 12)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.Size = New System.Drawing.Size(238, 52)
		Me.GroupBox5.TabIndex = 0
		Me.GroupBox5.TabStop = False
		Me.GroupBox5.Text = "Product Name"
		'
		'cmdSetUp
		'
		Me.cmdSetUp.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetUp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetUp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetUp.Location = New System.Drawing.Point(137, 18)
		Me.cmdSetUp.Name = "cmdSetUp"
		Me.cmdSetUp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetUp.Size = New System.Drawing.Size(48, 24)
		Me.cmdSetUp.TabIndex = 1
		Me.cmdSetUp.Text = "Setup"
		Me.cmdSetUp.UseVisualStyleBackColor = False
		'
		'cmdGet
		'
		Me.cmdGet.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGet.Location = New System.Drawing.Point(185, 18)
		Me.cmdGet.Name = "cmdGet"
		Me.cmdGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGet.Size = New System.Drawing.Size(48, 24)
		Me.cmdGet.TabIndex = 2
		Me.cmdGet.Text = "Get"
		Me.cmdGet.UseVisualStyleBackColor = False
		'
		'txtProductName
		'
		Me.txtProductName.AcceptsReturn = True
		Me.txtProductName.BackColor = System.Drawing.SystemColors.Window
		Me.txtProductName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProductName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProductName.Location = New System.Drawing.Point(6, 21)
		Me.txtProductName.MaxLength = 16
		Me.txtProductName.Name = "txtProductName"
		Me.txtProductName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProductName.Size = New System.Drawing.Size(128, 19)
		Me.txtProductName.TabIndex = 0
		Me.txtProductName.Text = "ABCDEFGHIJKLMNOP"
		'
		'GroupBox6
		'
		Me.GroupBox6.Controls.Add(Me.Button3)
		Me.GroupBox6.Controls.Add(Me.Button4)
		Me.GroupBox6.Controls.Add(Me.txtHeadSerial)
		Me.GroupBox6.Location = New System.Drawing.Point(12, 128)
		Me.GroupBox6.Name = "GroupBox6"
		Me.GroupBox6.Size = New System.Drawing.Size(238, 52)
		Me.GroupBox6.TabIndex = 2
		Me.GroupBox6.TabStop = False
		Me.GroupBox6.Text = "Head Serial No."
		'
		'Button3
		'
		Me.Button3.BackColor = System.Drawing.SystemColors.Control
		Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button3.Location = New System.Drawing.Point(137, 18)
		Me.Button3.Name = "Button3"
		Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button3.Size = New System.Drawing.Size(48, 24)
		Me.Button3.TabIndex = 1
		Me.Button3.Text = "Setup"
		Me.Button3.UseVisualStyleBackColor = False
		'
		'Button4
		'
		Me.Button4.BackColor = System.Drawing.SystemColors.Control
		Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button4.Location = New System.Drawing.Point(185, 18)
		Me.Button4.Name = "Button4"
		Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button4.Size = New System.Drawing.Size(48, 24)
		Me.Button4.TabIndex = 2
		Me.Button4.Text = "Get"
		Me.Button4.UseVisualStyleBackColor = False
		'
		'txtHeadSerial
		'
		Me.txtHeadSerial.AcceptsReturn = True
		Me.txtHeadSerial.BackColor = System.Drawing.SystemColors.Window
		Me.txtHeadSerial.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHeadSerial.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHeadSerial.Location = New System.Drawing.Point(6, 21)
		Me.txtHeadSerial.MaxLength = 16
		Me.txtHeadSerial.Name = "txtHeadSerial"
		Me.txtHeadSerial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHeadSerial.Size = New System.Drawing.Size(128, 19)
		Me.txtHeadSerial.TabIndex = 0
		Me.txtHeadSerial.Text = "ABCDEFGHIJKLMNOP"
		'
		'GroupBox7
		'
		Me.GroupBox7.Controls.Add(Me.Button5)
		Me.GroupBox7.Controls.Add(Me.Button6)
		Me.GroupBox7.Controls.Add(Me.txtLotNo)
		Me.GroupBox7.Location = New System.Drawing.Point(12, 70)
		Me.GroupBox7.Name = "GroupBox7"
		Me.GroupBox7.Size = New System.Drawing.Size(238, 52)
		Me.GroupBox7.TabIndex = 1
		Me.GroupBox7.TabStop = False
		Me.GroupBox7.Text = "Lot No."
		'
		'Button5
		'
		Me.Button5.BackColor = System.Drawing.SystemColors.Control
		Me.Button5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button5.Location = New System.Drawing.Point(137, 18)
		Me.Button5.Name = "Button5"
		Me.Button5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button5.Size = New System.Drawing.Size(48, 24)
		Me.Button5.TabIndex = 1
		Me.Button5.Text = "Setup"
		Me.Button5.UseVisualStyleBackColor = False
		'
		'Button6
		'
		Me.Button6.BackColor = System.Drawing.SystemColors.Control
		Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button6.Location = New System.Drawing.Point(185, 18)
		Me.Button6.Name = "Button6"
		Me.Button6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button6.Size = New System.Drawing.Size(48, 24)
		Me.Button6.TabIndex = 2
		Me.Button6.Text = "Get"
		Me.Button6.UseVisualStyleBackColor = False
		'
		'txtLotNo
		'
		Me.txtLotNo.AcceptsReturn = True
		Me.txtLotNo.BackColor = System.Drawing.SystemColors.Window
		Me.txtLotNo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLotNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLotNo.Location = New System.Drawing.Point(6, 21)
		Me.txtLotNo.MaxLength = 16
		Me.txtLotNo.Name = "txtLotNo"
		Me.txtLotNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLotNo.Size = New System.Drawing.Size(128, 19)
		Me.txtLotNo.TabIndex = 0
		Me.txtLotNo.Text = "ABCDEFGHIJKLMNOP"
		'
		'GroupBox8
		'
		Me.GroupBox8.Controls.Add(Me.Button7)
		Me.GroupBox8.Controls.Add(Me.Button8)
		Me.GroupBox8.Controls.Add(Me.txtResist)
		Me.GroupBox8.Location = New System.Drawing.Point(256, 12)
		Me.GroupBox8.Name = "GroupBox8"
		Me.GroupBox8.Size = New System.Drawing.Size(238, 52)
		Me.GroupBox8.TabIndex = 6
		Me.GroupBox8.TabStop = False
		Me.GroupBox8.Text = "Resistance"
		'
		'Button7
		'
		Me.Button7.BackColor = System.Drawing.SystemColors.Control
		Me.Button7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button7.Location = New System.Drawing.Point(137, 18)
		Me.Button7.Name = "Button7"
		Me.Button7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button7.Size = New System.Drawing.Size(48, 24)
		Me.Button7.TabIndex = 1
		Me.Button7.Text = "Setup"
		Me.Button7.UseVisualStyleBackColor = False
		'
		'Button8
		'
		Me.Button8.BackColor = System.Drawing.SystemColors.Control
		Me.Button8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button8.Location = New System.Drawing.Point(185, 18)
		Me.Button8.Name = "Button8"
		Me.Button8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button8.Size = New System.Drawing.Size(48, 24)
		Me.Button8.TabIndex = 2
		Me.Button8.Text = "Get"
		Me.Button8.UseVisualStyleBackColor = False
		'
		'txtResist
		'
		Me.txtResist.AcceptsReturn = True
		Me.txtResist.BackColor = System.Drawing.SystemColors.Window
		Me.txtResist.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtResist.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtResist.Location = New System.Drawing.Point(10, 21)
		Me.txtResist.MaxLength = 4
		Me.txtResist.Name = "txtResist"
		Me.txtResist.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtResist.Size = New System.Drawing.Size(39, 19)
		Me.txtResist.TabIndex = 0
		Me.txtResist.Text = "1234"
		Me.txtResist.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'GroupBox9
		'
		Me.GroupBox9.Controls.Add(Me.Button9)
		Me.GroupBox9.Controls.Add(Me.Button10)
		Me.GroupBox9.Controls.Add(Me.txtHeatElemNum)
		Me.GroupBox9.Location = New System.Drawing.Point(256, 128)
		Me.GroupBox9.Name = "GroupBox9"
		Me.GroupBox9.Size = New System.Drawing.Size(238, 52)
		Me.GroupBox9.TabIndex = 8
		Me.GroupBox9.TabStop = False
		Me.GroupBox9.Text = "Heating Element Number"
		'
		'Button9
		'
		Me.Button9.BackColor = System.Drawing.SystemColors.Control
		Me.Button9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button9.Location = New System.Drawing.Point(137, 18)
		Me.Button9.Name = "Button9"
		Me.Button9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button9.Size = New System.Drawing.Size(48, 24)
		Me.Button9.TabIndex = 1
		Me.Button9.Text = "Setup"
		Me.Button9.UseVisualStyleBackColor = False
		'
		'Button10
		'
		Me.Button10.BackColor = System.Drawing.SystemColors.Control
		Me.Button10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button10.Location = New System.Drawing.Point(185, 18)
		Me.Button10.Name = "Button10"
		Me.Button10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button10.Size = New System.Drawing.Size(48, 24)
		Me.Button10.TabIndex = 2
		Me.Button10.Text = "Get"
		Me.Button10.UseVisualStyleBackColor = False
		'
		'txtHeatElemNum
		'
		Me.txtHeatElemNum.AcceptsReturn = True
		Me.txtHeatElemNum.BackColor = System.Drawing.SystemColors.Window
		Me.txtHeatElemNum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHeatElemNum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHeatElemNum.Location = New System.Drawing.Point(10, 21)
		Me.txtHeatElemNum.MaxLength = 4
		Me.txtHeatElemNum.Name = "txtHeatElemNum"
		Me.txtHeatElemNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHeatElemNum.Size = New System.Drawing.Size(39, 19)
		Me.txtHeatElemNum.TabIndex = 0
		Me.txtHeatElemNum.Text = "1234"
		Me.txtHeatElemNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'GroupBox10
		'
		Me.GroupBox10.Controls.Add(Me.txtResRnk)
		Me.GroupBox10.Controls.Add(Me.Button11)
		Me.GroupBox10.Controls.Add(Me.Button12)
		Me.GroupBox10.Location = New System.Drawing.Point(256, 70)
		Me.GroupBox10.Name = "GroupBox10"
		Me.GroupBox10.Size = New System.Drawing.Size(238, 52)
		Me.GroupBox10.TabIndex = 7
		Me.GroupBox10.TabStop = False
		Me.GroupBox10.Text = "Resistance Rank"
		'
		'txtResRnk
		'
		Me.txtResRnk.AcceptsReturn = True
		Me.txtResRnk.BackColor = System.Drawing.SystemColors.Window
		Me.txtResRnk.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtResRnk.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtResRnk.Location = New System.Drawing.Point(10, 21)
		Me.txtResRnk.MaxLength = 4
		Me.txtResRnk.Name = "txtResRnk"
		Me.txtResRnk.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtResRnk.Size = New System.Drawing.Size(39, 19)
		Me.txtResRnk.TabIndex = 0
		Me.txtResRnk.Text = "1234"
		Me.txtResRnk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Button11
		'
		Me.Button11.BackColor = System.Drawing.SystemColors.Control
		Me.Button11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button11.Location = New System.Drawing.Point(137, 18)
		Me.Button11.Name = "Button11"
		Me.Button11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button11.Size = New System.Drawing.Size(48, 24)
		Me.Button11.TabIndex = 1
		Me.Button11.Text = "Setup"
		Me.Button11.UseVisualStyleBackColor = False
		'
		'Button12
		'
		Me.Button12.BackColor = System.Drawing.SystemColors.Control
		Me.Button12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button12.Location = New System.Drawing.Point(185, 18)
		Me.Button12.Name = "Button12"
		Me.Button12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button12.Size = New System.Drawing.Size(48, 24)
		Me.Button12.TabIndex = 2
		Me.Button12.Text = "Get"
		Me.Button12.UseVisualStyleBackColor = False
		'
		'OpenFileDialog1
		'
		Me.OpenFileDialog1.FileName = "OpenFileDialog1"
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.Button_ExtGet)
		Me.GroupBox3.Controls.Add(Me.Button_ExtSet)
		Me.GroupBox3.Controls.Add(Me.txtExtCor610_2)
		Me.GroupBox3.Controls.Add(Me.txtExtCor600_2)
		Me.GroupBox3.Controls.Add(Me.txtExtCor610_1)
		Me.GroupBox3.Controls.Add(Me.txtExtCor600_1)
		Me.GroupBox3.Controls.Add(Me.txtExtCor300_2)
		Me.GroupBox3.Controls.Add(Me.Label7)
		Me.GroupBox3.Controls.Add(Me.txtExtCor300_1)
		Me.GroupBox3.Controls.Add(Me.Label4)
		Me.GroupBox3.Controls.Add(Me.Label5)
		Me.GroupBox3.Controls.Add(Me.Label6)
		Me.GroupBox3.Controls.Add(Me.Label8)
		Me.GroupBox3.Location = New System.Drawing.Point(256, 290)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(238, 106)
		Me.GroupBox3.TabIndex = 10
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "Extended correction"
		'
		'Button_ExtGet
		'
		Me.Button_ExtGet.Location = New System.Drawing.Point(174, 34)
		Me.Button_ExtGet.Name = "Button_ExtGet"
		Me.Button_ExtGet.Size = New System.Drawing.Size(54, 26)
		Me.Button_ExtGet.TabIndex = 6
		Me.Button_ExtGet.Text = "Get"
		Me.Button_ExtGet.UseVisualStyleBackColor = True
		'
		'Button_ExtSet
		'
		Me.Button_ExtSet.Location = New System.Drawing.Point(174, 64)
		Me.Button_ExtSet.Name = "Button_ExtSet"
		Me.Button_ExtSet.Size = New System.Drawing.Size(54, 26)
		Me.Button_ExtSet.TabIndex = 7
		Me.Button_ExtSet.Text = "SetUp"
		Me.Button_ExtSet.UseVisualStyleBackColor = True
		'
		'txtExtCor610_2
		'
		Me.txtExtCor610_2.Location = New System.Drawing.Point(130, 79)
		Me.txtExtCor610_2.MaxLength = 4
		Me.txtExtCor610_2.Name = "txtExtCor610_2"
		Me.txtExtCor610_2.Size = New System.Drawing.Size(34, 19)
		Me.txtExtCor610_2.TabIndex = 5
		Me.txtExtCor610_2.Text = "1234"
		Me.txtExtCor610_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtExtCor600_2
		'
		Me.txtExtCor600_2.Location = New System.Drawing.Point(130, 56)
		Me.txtExtCor600_2.MaxLength = 4
		Me.txtExtCor600_2.Name = "txtExtCor600_2"
		Me.txtExtCor600_2.Size = New System.Drawing.Size(34, 19)
		Me.txtExtCor600_2.TabIndex = 4
		Me.txtExtCor600_2.Text = "1234"
		Me.txtExtCor600_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtExtCor610_1
		'
		Me.txtExtCor610_1.Location = New System.Drawing.Point(90, 79)
		Me.txtExtCor610_1.MaxLength = 4
		Me.txtExtCor610_1.Name = "txtExtCor610_1"
		Me.txtExtCor610_1.Size = New System.Drawing.Size(34, 19)
		Me.txtExtCor610_1.TabIndex = 2
		Me.txtExtCor610_1.Text = "1234"
		Me.txtExtCor610_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtExtCor600_1
		'
		Me.txtExtCor600_1.Location = New System.Drawing.Point(90, 56)
		Me.txtExtCor600_1.MaxLength = 4
		Me.txtExtCor600_1.Name = "txtExtCor600_1"
		Me.txtExtCor600_1.Size = New System.Drawing.Size(34, 19)
		Me.txtExtCor600_1.TabIndex = 1
		Me.txtExtCor600_1.Text = "1234"
		Me.txtExtCor600_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtExtCor300_2
		'
		Me.txtExtCor300_2.Location = New System.Drawing.Point(130, 33)
		Me.txtExtCor300_2.MaxLength = 4
		Me.txtExtCor300_2.Name = "txtExtCor300_2"
		Me.txtExtCor300_2.Size = New System.Drawing.Size(34, 19)
		Me.txtExtCor300_2.TabIndex = 3
		Me.txtExtCor300_2.Text = "1234"
		Me.txtExtCor300_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label7.Location = New System.Drawing.Point(92, 18)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(33, 11)
		Me.Label7.TabIndex = 5
		Me.Label7.Text = "PRM1"
		'
		'txtExtCor300_1
		'
		Me.txtExtCor300_1.Location = New System.Drawing.Point(90, 33)
		Me.txtExtCor300_1.MaxLength = 4
		Me.txtExtCor300_1.Name = "txtExtCor300_1"
		Me.txtExtCor300_1.Size = New System.Drawing.Size(34, 19)
		Me.txtExtCor300_1.TabIndex = 0
		Me.txtExtCor300_1.Text = "1234"
		Me.txtExtCor300_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(20, 82)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(60, 12)
		Me.Label4.TabIndex = 7
		Me.Label4.Text = "Low Speed"
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Location = New System.Drawing.Point(42, 59)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(38, 12)
		Me.Label5.TabIndex = 6
		Me.Label5.Text = "600dpi"
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.Location = New System.Drawing.Point(42, 36)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(38, 12)
		Me.Label6.TabIndex = 5
		Me.Label6.Text = "300dpi"
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label8.Location = New System.Drawing.Point(132, 18)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(33, 11)
		Me.Label8.TabIndex = 5
		Me.Label8.Text = "PRM2"
		'
		'GroupBox11
		'
		Me.GroupBox11.Controls.Add(Me.Button13)
		Me.GroupBox11.Controls.Add(Me.Button14)
		Me.GroupBox11.Controls.Add(Me.txtHeadVer)
		Me.GroupBox11.Location = New System.Drawing.Point(12, 187)
		Me.GroupBox11.Name = "GroupBox11"
		Me.GroupBox11.Size = New System.Drawing.Size(238, 52)
		Me.GroupBox11.TabIndex = 3
		Me.GroupBox11.TabStop = False
		Me.GroupBox11.Text = "Head Information Version"
		'
		'Button13
		'
		Me.Button13.BackColor = System.Drawing.SystemColors.Control
		Me.Button13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button13.Location = New System.Drawing.Point(137, 18)
		Me.Button13.Name = "Button13"
		Me.Button13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button13.Size = New System.Drawing.Size(48, 24)
		Me.Button13.TabIndex = 1
		Me.Button13.Text = "Setup"
		Me.Button13.UseVisualStyleBackColor = False
		'
		'Button14
		'
		Me.Button14.BackColor = System.Drawing.SystemColors.Control
		Me.Button14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button14.Location = New System.Drawing.Point(185, 18)
		Me.Button14.Name = "Button14"
		Me.Button14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button14.Size = New System.Drawing.Size(48, 24)
		Me.Button14.TabIndex = 2
		Me.Button14.Text = "Get"
		Me.Button14.UseVisualStyleBackColor = False
		'
		'txtHeadVer
		'
		Me.txtHeadVer.AcceptsReturn = True
		Me.txtHeadVer.BackColor = System.Drawing.SystemColors.Window
		Me.txtHeadVer.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHeadVer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHeadVer.Location = New System.Drawing.Point(10, 21)
		Me.txtHeadVer.MaxLength = 4
		Me.txtHeadVer.Name = "txtHeadVer"
		Me.txtHeadVer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHeadVer.Size = New System.Drawing.Size(39, 19)
		Me.txtHeadVer.TabIndex = 0
		Me.txtHeadVer.Text = "1234"
		Me.txtHeadVer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'frmHeadCorrection
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(504, 416)
		Me.Controls.Add(Me.GroupBox11)
		Me.Controls.Add(Me.GroupBox10)
		Me.Controls.Add(Me.GroupBox9)
		Me.Controls.Add(Me.GroupBox8)
		Me.Controls.Add(Me.GroupBox7)
		Me.Controls.Add(Me.GroupBox6)
		Me.Controls.Add(Me.GroupBox5)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.GroupBox4)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.GroupBox1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximumSize = New System.Drawing.Size(510, 450)
		Me.MinimumSize = New System.Drawing.Size(510, 424)
		Me.Name = "frmHeadCorrection"
		Me.Text = "Head Correction Setting"
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox4.ResumeLayout(False)
		Me.GroupBox4.PerformLayout()
		Me.GroupBox5.ResumeLayout(False)
		Me.GroupBox5.PerformLayout()
		Me.GroupBox6.ResumeLayout(False)
		Me.GroupBox6.PerformLayout()
		Me.GroupBox7.ResumeLayout(False)
		Me.GroupBox7.PerformLayout()
		Me.GroupBox8.ResumeLayout(False)
		Me.GroupBox8.PerformLayout()
		Me.GroupBox9.ResumeLayout(False)
		Me.GroupBox9.PerformLayout()
		Me.GroupBox10.ResumeLayout(False)
		Me.GroupBox10.PerformLayout()
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox3.PerformLayout()
		Me.GroupBox11.ResumeLayout(False)
		Me.GroupBox11.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
