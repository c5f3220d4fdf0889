<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrinterLogC
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_Model = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label_SerialNo = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label_Version = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label_PrintPosOffset = New System.Windows.Forms.Label
        Me.Label_CutPosOffset = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label_HeatRank = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label_HeadReg = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label_CWDChkSum300 = New System.Windows.Forms.Label
        Me.Label_CWDVerSlow = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label_CWDVer600 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label_CWDVer300 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label_CWDChkSumSlow = New System.Windows.Forms.Label
        Me.Label_CWDChkSum600 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Label_RibonSensR = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label_RibonSensC = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label_LifeCount = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Label_RGBSensB = New System.Windows.Forms.Label
        Me.Label_RGBSensG = New System.Windows.Forms.Label
        Me.Label_RGBSensR = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label_HeadVoltage = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label_HumidityTemp = New System.Windows.Forms.Label
        Me.Label_MediaTemp = New System.Windows.Forms.Label
        Me.Label_HeadTemp = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label_PaperSensMark = New System.Windows.Forms.Label
        Me.Label_PaperSensOut = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label_PaperSensSize = New System.Windows.Forms.Label
        Me.Label_PaperSensEnd = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label_MediaType = New System.Windows.Forms.Label
        Me.Label_RibonLotNo = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label_MediaCodeStr = New System.Windows.Forms.Label
        Me.Label_MediaCode = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label_PageCount = New System.Windows.Forms.Label
        Me.Label_TagSerialNo = New System.Windows.Forms.Label
        Me.Label_PageCapacity = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label_ErrorStsStr = New System.Windows.Forms.Label
        Me.Label_PrinterStsStr = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label_RecSelectorUnit = New System.Windows.Forms.Label
        Me.Label_NumOfTotalRec = New System.Windows.Forms.Label
        Me.RecSelecter = New System.Windows.Forms.NumericUpDown
        Me.Label_RecNo = New System.Windows.Forms.Label
        Me.Label_Record = New System.Windows.Forms.Label
        Me.Label_RecSelectorPer = New System.Windows.Forms.Label
        Me.Timer_GetLog = New System.Windows.Forms.Timer(Me.components)
        Me.Button_GetLatestLog = New System.Windows.Forms.Button
        Me.Button_GetCurrentLog = New System.Windows.Forms.Button
        Me.Button_SaveLogFile = New System.Windows.Forms.Button
        Me.Timer_MonLED = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_RecSelecter = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.RecSelecter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_RecSelecter.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(10, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Model:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Model
        '
        Me.Label_Model.BackColor = System.Drawing.Color.DimGray
        Me.Label_Model.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Model.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Model.ForeColor = System.Drawing.Color.White
        Me.Label_Model.Location = New System.Drawing.Point(52, 15)
        Me.Label_Model.Name = "Label_Model"
        Me.Label_Model.Size = New System.Drawing.Size(77, 20)
        Me.Label_Model.TabIndex = 0
        Me.Label_Model.Text = "12345678"
        Me.Label_Model.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(136, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Serial No:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_SerialNo
        '
        Me.Label_SerialNo.BackColor = System.Drawing.Color.DimGray
        Me.Label_SerialNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_SerialNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_SerialNo.ForeColor = System.Drawing.Color.White
        Me.Label_SerialNo.Location = New System.Drawing.Point(196, 15)
        Me.Label_SerialNo.Name = "Label_SerialNo"
        Me.Label_SerialNo.Size = New System.Drawing.Size(240, 20)
        Me.Label_SerialNo.TabIndex = 0
        Me.Label_SerialNo.Text = "12345678901234567890123456789012"
        Me.Label_SerialNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(454, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Version:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Version
        '
        Me.Label_Version.BackColor = System.Drawing.Color.DimGray
        Me.Label_Version.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Version.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Version.ForeColor = System.Drawing.Color.White
        Me.Label_Version.Location = New System.Drawing.Point(504, 15)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(135, 20)
        Me.Label_Version.TabIndex = 0
        Me.Label_Version.Text = "1234567890123456"
        Me.Label_Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(674, 170)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Model infomation"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label_PrintPosOffset)
        Me.GroupBox4.Controls.Add(Me.Label_CutPosOffset)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label_HeatRank)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label_HeadReg)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox4.Location = New System.Drawing.Point(386, 63)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(277, 101)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Parameters"
        '
        'Label_PrintPosOffset
        '
        Me.Label_PrintPosOffset.BackColor = System.Drawing.Color.White
        Me.Label_PrintPosOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrintPosOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PrintPosOffset.Location = New System.Drawing.Point(187, 30)
        Me.Label_PrintPosOffset.Name = "Label_PrintPosOffset"
        Me.Label_PrintPosOffset.Size = New System.Drawing.Size(70, 18)
        Me.Label_PrintPosOffset.TabIndex = 0
        Me.Label_PrintPosOffset.Text = "-999.9 mm"
        Me.Label_PrintPosOffset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CutPosOffset
        '
        Me.Label_CutPosOffset.BackColor = System.Drawing.Color.White
        Me.Label_CutPosOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CutPosOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CutPosOffset.Location = New System.Drawing.Point(187, 62)
        Me.Label_CutPosOffset.Name = "Label_CutPosOffset"
        Me.Label_CutPosOffset.Size = New System.Drawing.Size(70, 18)
        Me.Label_CutPosOffset.TabIndex = 0
        Me.Label_CutPosOffset.Text = "Label1"
        Me.Label_CutPosOffset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(126, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 26)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Cut Pos Offset:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(126, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(59, 26)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Print Pos Offset:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeatRank
        '
        Me.Label_HeatRank.BackColor = System.Drawing.Color.White
        Me.Label_HeatRank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeatRank.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeatRank.Location = New System.Drawing.Point(70, 62)
        Me.Label_HeatRank.Name = "Label_HeatRank"
        Me.Label_HeatRank.Size = New System.Drawing.Size(49, 18)
        Me.Label_HeatRank.TabIndex = 0
        Me.Label_HeatRank.Text = "Label1"
        Me.Label_HeatRank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(20, 58)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(44, 26)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Heat Rank:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadReg
        '
        Me.Label_HeadReg.BackColor = System.Drawing.Color.White
        Me.Label_HeadReg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadReg.Location = New System.Drawing.Point(70, 30)
        Me.Label_HeadReg.Name = "Label_HeadReg"
        Me.Label_HeadReg.Size = New System.Drawing.Size(49, 18)
        Me.Label_HeadReg.TabIndex = 0
        Me.Label_HeadReg.Text = "9999"
        Me.Label_HeadReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(20, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(44, 26)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Head Register:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label_CWDChkSum300)
        Me.GroupBox3.Controls.Add(Me.Label_CWDVerSlow)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label_CWDVer600)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label_CWDVer300)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label_CWDChkSumSlow)
        Me.GroupBox3.Controls.Add(Me.Label_CWDChkSum600)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox3.Location = New System.Drawing.Point(14, 63)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(360, 101)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "CWD Version"
        '
        'Label_CWDChkSum300
        '
        Me.Label_CWDChkSum300.BackColor = System.Drawing.Color.White
        Me.Label_CWDChkSum300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChkSum300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDChkSum300.Location = New System.Drawing.Point(297, 27)
        Me.Label_CWDChkSum300.Name = "Label_CWDChkSum300"
        Me.Label_CWDChkSum300.Size = New System.Drawing.Size(53, 18)
        Me.Label_CWDChkSum300.TabIndex = 0
        Me.Label_CWDChkSum300.Text = "Label1"
        Me.Label_CWDChkSum300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CWDVerSlow
        '
        Me.Label_CWDVerSlow.BackColor = System.Drawing.Color.White
        Me.Label_CWDVerSlow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDVerSlow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDVerSlow.Location = New System.Drawing.Point(56, 73)
        Me.Label_CWDVerSlow.Name = "Label_CWDVerSlow"
        Me.Label_CWDVerSlow.Size = New System.Drawing.Size(235, 18)
        Me.Label_CWDVerSlow.TabIndex = 0
        Me.Label_CWDVerSlow.Text = "Label1"
        Me.Label_CWDVerSlow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(15, 76)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 12)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "(Slow)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CWDVer600
        '
        Me.Label_CWDVer600.BackColor = System.Drawing.Color.White
        Me.Label_CWDVer600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDVer600.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDVer600.Location = New System.Drawing.Point(56, 50)
        Me.Label_CWDVer600.Name = "Label_CWDVer600"
        Me.Label_CWDVer600.Size = New System.Drawing.Size(235, 18)
        Me.Label_CWDVer600.TabIndex = 0
        Me.Label_CWDVer600.Text = "Label1"
        Me.Label_CWDVer600.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(5, 54)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 12)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "(600dpi)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CWDVer300
        '
        Me.Label_CWDVer300.BackColor = System.Drawing.Color.White
        Me.Label_CWDVer300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDVer300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDVer300.Location = New System.Drawing.Point(56, 27)
        Me.Label_CWDVer300.Name = "Label_CWDVer300"
        Me.Label_CWDVer300.Size = New System.Drawing.Size(235, 18)
        Me.Label_CWDVer300.TabIndex = 0
        Me.Label_CWDVer300.Text = "Label1"
        Me.Label_CWDVer300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(291, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 11)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Check Sum"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(5, 30)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(46, 12)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "(300dpi)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CWDChkSumSlow
        '
        Me.Label_CWDChkSumSlow.BackColor = System.Drawing.Color.White
        Me.Label_CWDChkSumSlow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChkSumSlow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDChkSumSlow.Location = New System.Drawing.Point(297, 73)
        Me.Label_CWDChkSumSlow.Name = "Label_CWDChkSumSlow"
        Me.Label_CWDChkSumSlow.Size = New System.Drawing.Size(53, 18)
        Me.Label_CWDChkSumSlow.TabIndex = 0
        Me.Label_CWDChkSumSlow.Text = "Label1"
        Me.Label_CWDChkSumSlow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CWDChkSum600
        '
        Me.Label_CWDChkSum600.BackColor = System.Drawing.Color.White
        Me.Label_CWDChkSum600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChkSum600.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDChkSum600.Location = New System.Drawing.Point(297, 51)
        Me.Label_CWDChkSum600.Name = "Label_CWDChkSum600"
        Me.Label_CWDChkSum600.Size = New System.Drawing.Size(53, 18)
        Me.Label_CWDChkSum600.TabIndex = 0
        Me.Label_CWDChkSum600.Text = "Label1"
        Me.Label_CWDChkSum600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label_Version)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label_SerialNo)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label_Model)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox2.Location = New System.Drawing.Point(14, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(649, 43)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Model"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Frame3)
        Me.GroupBox5.Controls.Add(Me.GroupBox9)
        Me.GroupBox5.Controls.Add(Me.Frame2)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.Frame1)
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 246)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(534, 255)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Printer Infomation"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Label_RibonSensR)
        Me.Frame3.Controls.Add(Me.Label25)
        Me.Frame3.Controls.Add(Me.Label26)
        Me.Frame3.Controls.Add(Me.Label_RibonSensC)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Frame3.Location = New System.Drawing.Point(281, 206)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(244, 41)
        Me.Frame3.TabIndex = 37
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Ribbon Sensor"
        '
        'Label_RibonSensR
        '
        Me.Label_RibonSensR.BackColor = System.Drawing.SystemColors.Window
        Me.Label_RibonSensR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonSensR.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_RibonSensR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_RibonSensR.Location = New System.Drawing.Point(175, 16)
        Me.Label_RibonSensR.Name = "Label_RibonSensR"
        Me.Label_RibonSensR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_RibonSensR.Size = New System.Drawing.Size(60, 16)
        Me.Label_RibonSensR.TabIndex = 16
        Me.Label_RibonSensR.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(138, 18)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(34, 12)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "Right:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(12, 18)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(41, 12)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "Center:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_RibonSensC
        '
        Me.Label_RibonSensC.BackColor = System.Drawing.SystemColors.Window
        Me.Label_RibonSensC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonSensC.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_RibonSensC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_RibonSensC.Location = New System.Drawing.Point(56, 16)
        Me.Label_RibonSensC.Name = "Label_RibonSensC"
        Me.Label_RibonSensC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_RibonSensC.Size = New System.Drawing.Size(60, 16)
        Me.Label_RibonSensC.TabIndex = 15
        Me.Label_RibonSensC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label_LifeCount)
        Me.GroupBox9.Controls.Add(Me.Label83)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox9.Location = New System.Drawing.Point(14, 158)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(254, 41)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Print Infomation"
        '
        'Label_LifeCount
        '
        Me.Label_LifeCount.BackColor = System.Drawing.Color.White
        Me.Label_LifeCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_LifeCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_LifeCount.Location = New System.Drawing.Point(135, 15)
        Me.Label_LifeCount.Name = "Label_LifeCount"
        Me.Label_LifeCount.Size = New System.Drawing.Size(92, 18)
        Me.Label_LifeCount.TabIndex = 0
        Me.Label_LifeCount.Text = "1234567890"
        Me.Label_LifeCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(60, 19)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(70, 12)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Life Counter:"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Label_RGBSensB)
        Me.Frame2.Controls.Add(Me.Label_RGBSensG)
        Me.Frame2.Controls.Add(Me.Label_RGBSensR)
        Me.Frame2.Controls.Add(Me.Label18)
        Me.Frame2.Controls.Add(Me.Label19)
        Me.Frame2.Controls.Add(Me.Label20)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Frame2.Location = New System.Drawing.Point(14, 206)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(254, 41)
        Me.Frame2.TabIndex = 36
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "RGB Sensor"
        '
        'Label_RGBSensB
        '
        Me.Label_RGBSensB.BackColor = System.Drawing.SystemColors.Window
        Me.Label_RGBSensB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RGBSensB.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_RGBSensB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_RGBSensB.Location = New System.Drawing.Point(201, 18)
        Me.Label_RGBSensB.Name = "Label_RGBSensB"
        Me.Label_RGBSensB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_RGBSensB.Size = New System.Drawing.Size(45, 17)
        Me.Label_RGBSensB.TabIndex = 48
        Me.Label_RGBSensB.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_RGBSensG
        '
        Me.Label_RGBSensG.BackColor = System.Drawing.SystemColors.Window
        Me.Label_RGBSensG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RGBSensG.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_RGBSensG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_RGBSensG.Location = New System.Drawing.Point(117, 18)
        Me.Label_RGBSensG.Name = "Label_RGBSensG"
        Me.Label_RGBSensG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_RGBSensG.Size = New System.Drawing.Size(45, 17)
        Me.Label_RGBSensG.TabIndex = 47
        Me.Label_RGBSensG.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_RGBSensR
        '
        Me.Label_RGBSensR.BackColor = System.Drawing.SystemColors.Window
        Me.Label_RGBSensR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RGBSensR.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_RGBSensR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_RGBSensR.Location = New System.Drawing.Point(38, 18)
        Me.Label_RGBSensR.Name = "Label_RGBSensR"
        Me.Label_RGBSensR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_RGBSensR.Size = New System.Drawing.Size(45, 17)
        Me.Label_RGBSensR.TabIndex = 46
        Me.Label_RGBSensR.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(180, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(15, 12)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "B:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(96, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(15, 12)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "G:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(17, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(15, 12)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "R:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label_HeadVoltage)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.Label_HumidityTemp)
        Me.GroupBox6.Controls.Add(Me.Label_MediaTemp)
        Me.GroupBox6.Controls.Add(Me.Label_HeadTemp)
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox6.Location = New System.Drawing.Point(281, 18)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(244, 103)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Head && Media Sensor"
        '
        'Label_HeadVoltage
        '
        Me.Label_HeadVoltage.BackColor = System.Drawing.SystemColors.Window
        Me.Label_HeadVoltage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadVoltage.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_HeadVoltage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_HeadVoltage.Location = New System.Drawing.Point(142, 78)
        Me.Label_HeadVoltage.Name = "Label_HeadVoltage"
        Me.Label_HeadVoltage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_HeadVoltage.Size = New System.Drawing.Size(60, 16)
        Me.Label_HeadVoltage.TabIndex = 35
        Me.Label_HeadVoltage.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label47
        '
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(42, 52)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(88, 26)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Humidity:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(42, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 26)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Head Temp:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(56, 80)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(76, 12)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "Head Voltage:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(42, 31)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(88, 26)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Media Temp:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HumidityTemp
        '
        Me.Label_HumidityTemp.BackColor = System.Drawing.Color.White
        Me.Label_HumidityTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HumidityTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HumidityTemp.Location = New System.Drawing.Point(142, 57)
        Me.Label_HumidityTemp.Name = "Label_HumidityTemp"
        Me.Label_HumidityTemp.Size = New System.Drawing.Size(60, 16)
        Me.Label_HumidityTemp.TabIndex = 0
        Me.Label_HumidityTemp.Text = "Label1"
        Me.Label_HumidityTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MediaTemp
        '
        Me.Label_MediaTemp.BackColor = System.Drawing.Color.White
        Me.Label_MediaTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaTemp.Location = New System.Drawing.Point(142, 36)
        Me.Label_MediaTemp.Name = "Label_MediaTemp"
        Me.Label_MediaTemp.Size = New System.Drawing.Size(60, 16)
        Me.Label_MediaTemp.TabIndex = 0
        Me.Label_MediaTemp.Text = "Label1"
        Me.Label_MediaTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadTemp
        '
        Me.Label_HeadTemp.BackColor = System.Drawing.Color.White
        Me.Label_HeadTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadTemp.Location = New System.Drawing.Point(142, 15)
        Me.Label_HeadTemp.Name = "Label_HeadTemp"
        Me.Label_HeadTemp.Size = New System.Drawing.Size(60, 16)
        Me.Label_HeadTemp.TabIndex = 0
        Me.Label_HeadTemp.Text = "Label1"
        Me.Label_HeadTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Label_PaperSensMark)
        Me.Frame1.Controls.Add(Me.Label_PaperSensOut)
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label8)
        Me.Frame1.Controls.Add(Me.Label10)
        Me.Frame1.Controls.Add(Me.Label_PaperSensSize)
        Me.Frame1.Controls.Add(Me.Label_PaperSensEnd)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Frame1.Location = New System.Drawing.Point(281, 127)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(244, 72)
        Me.Frame1.TabIndex = 3
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Paper Sensor"
        '
        'Label_PaperSensMark
        '
        Me.Label_PaperSensMark.BackColor = System.Drawing.SystemColors.Window
        Me.Label_PaperSensMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PaperSensMark.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_PaperSensMark.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_PaperSensMark.Location = New System.Drawing.Point(175, 47)
        Me.Label_PaperSensMark.Name = "Label_PaperSensMark"
        Me.Label_PaperSensMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_PaperSensMark.Size = New System.Drawing.Size(60, 16)
        Me.Label_PaperSensMark.TabIndex = 6
        Me.Label_PaperSensMark.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_PaperSensOut
        '
        Me.Label_PaperSensOut.BackColor = System.Drawing.SystemColors.Window
        Me.Label_PaperSensOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PaperSensOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_PaperSensOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_PaperSensOut.Location = New System.Drawing.Point(175, 22)
        Me.Label_PaperSensOut.Name = "Label_PaperSensOut"
        Me.Label_PaperSensOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_PaperSensOut.Size = New System.Drawing.Size(60, 16)
        Me.Label_PaperSensOut.TabIndex = 5
        Me.Label_PaperSensOut.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(121, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(51, 12)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "PC Mark:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(147, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(25, 12)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Out:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(16, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(28, 12)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Size:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(18, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(26, 12)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "End:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_PaperSensSize
        '
        Me.Label_PaperSensSize.BackColor = System.Drawing.SystemColors.Window
        Me.Label_PaperSensSize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PaperSensSize.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_PaperSensSize.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_PaperSensSize.Location = New System.Drawing.Point(56, 45)
        Me.Label_PaperSensSize.Name = "Label_PaperSensSize"
        Me.Label_PaperSensSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_PaperSensSize.Size = New System.Drawing.Size(60, 16)
        Me.Label_PaperSensSize.TabIndex = 4
        Me.Label_PaperSensSize.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_PaperSensEnd
        '
        Me.Label_PaperSensEnd.BackColor = System.Drawing.SystemColors.Window
        Me.Label_PaperSensEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PaperSensEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_PaperSensEnd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_PaperSensEnd.Location = New System.Drawing.Point(56, 20)
        Me.Label_PaperSensEnd.Name = "Label_PaperSensEnd"
        Me.Label_PaperSensEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_PaperSensEnd.Size = New System.Drawing.Size(60, 16)
        Me.Label_PaperSensEnd.TabIndex = 3
        Me.Label_PaperSensEnd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label_MediaType)
        Me.GroupBox7.Controls.Add(Me.Label_RibonLotNo)
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.Label_MediaCodeStr)
        Me.GroupBox7.Controls.Add(Me.Label_MediaCode)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.Label_PageCount)
        Me.GroupBox7.Controls.Add(Me.Label_TagSerialNo)
        Me.GroupBox7.Controls.Add(Me.Label_PageCapacity)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox7.Location = New System.Drawing.Point(14, 18)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(254, 134)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Media Infomation"
        '
        'Label_MediaType
        '
        Me.Label_MediaType.BackColor = System.Drawing.Color.White
        Me.Label_MediaType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaType.Location = New System.Drawing.Point(99, 61)
        Me.Label_MediaType.Name = "Label_MediaType"
        Me.Label_MediaType.Size = New System.Drawing.Size(60, 16)
        Me.Label_MediaType.TabIndex = 0
        Me.Label_MediaType.Text = "Label1"
        Me.Label_MediaType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonLotNo
        '
        Me.Label_RibonLotNo.BackColor = System.Drawing.Color.White
        Me.Label_RibonLotNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonLotNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonLotNo.Location = New System.Drawing.Point(99, 82)
        Me.Label_RibonLotNo.Name = "Label_RibonLotNo"
        Me.Label_RibonLotNo.Size = New System.Drawing.Size(142, 14)
        Me.Label_RibonLotNo.TabIndex = 0
        Me.Label_RibonLotNo.Text = "1234567890123456"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(14, 84)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(80, 12)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Ribbon Lot No:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(28, 63)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(66, 12)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Media Type:"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MediaCodeStr
        '
        Me.Label_MediaCodeStr.BackColor = System.Drawing.Color.White
        Me.Label_MediaCodeStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaCodeStr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaCodeStr.Location = New System.Drawing.Point(167, 39)
        Me.Label_MediaCodeStr.Name = "Label_MediaCodeStr"
        Me.Label_MediaCodeStr.Size = New System.Drawing.Size(60, 16)
        Me.Label_MediaCodeStr.TabIndex = 0
        Me.Label_MediaCodeStr.Text = "Label1"
        Me.Label_MediaCodeStr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_MediaCode
        '
        Me.Label_MediaCode.BackColor = System.Drawing.Color.White
        Me.Label_MediaCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaCode.Location = New System.Drawing.Point(99, 39)
        Me.Label_MediaCode.Name = "Label_MediaCode"
        Me.Label_MediaCode.Size = New System.Drawing.Size(60, 16)
        Me.Label_MediaCode.TabIndex = 0
        Me.Label_MediaCode.Text = "Label1"
        Me.Label_MediaCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(27, 41)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(67, 12)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Media Code:"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PageCount
        '
        Me.Label_PageCount.BackColor = System.Drawing.Color.White
        Me.Label_PageCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PageCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PageCount.Location = New System.Drawing.Point(99, 103)
        Me.Label_PageCount.Name = "Label_PageCount"
        Me.Label_PageCount.Size = New System.Drawing.Size(60, 16)
        Me.Label_PageCount.TabIndex = 0
        Me.Label_PageCount.Text = "Label1"
        Me.Label_PageCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TagSerialNo
        '
        Me.Label_TagSerialNo.BackColor = System.Drawing.Color.White
        Me.Label_TagSerialNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TagSerialNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_TagSerialNo.Location = New System.Drawing.Point(99, 16)
        Me.Label_TagSerialNo.Name = "Label_TagSerialNo"
        Me.Label_TagSerialNo.Size = New System.Drawing.Size(141, 16)
        Me.Label_TagSerialNo.TabIndex = 0
        Me.Label_TagSerialNo.Text = "Label1"
        Me.Label_TagSerialNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_PageCapacity
        '
        Me.Label_PageCapacity.BackColor = System.Drawing.Color.White
        Me.Label_PageCapacity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PageCapacity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PageCapacity.Location = New System.Drawing.Point(181, 103)
        Me.Label_PageCapacity.Name = "Label_PageCapacity"
        Me.Label_PageCapacity.Size = New System.Drawing.Size(60, 16)
        Me.Label_PageCapacity.TabIndex = 0
        Me.Label_PageCapacity.Text = "Label1"
        Me.Label_PageCapacity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(28, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 12)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Page Count:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(164, 104)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(15, 15)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "/"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(50, 18)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(44, 12)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Tag No:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label72)
        Me.GroupBox8.Controls.Add(Me.Label_ErrorStsStr)
        Me.GroupBox8.Controls.Add(Me.Label_PrinterStsStr)
        Me.GroupBox8.Controls.Add(Me.Label67)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.GroupBox8.Location = New System.Drawing.Point(12, 188)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(674, 52)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Status"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(13, 17)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(42, 25)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "Error Code:"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ErrorStsStr
        '
        Me.Label_ErrorStsStr.BackColor = System.Drawing.Color.White
        Me.Label_ErrorStsStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ErrorStsStr.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_ErrorStsStr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_ErrorStsStr.Location = New System.Drawing.Point(67, 17)
        Me.Label_ErrorStsStr.Name = "Label_ErrorStsStr"
        Me.Label_ErrorStsStr.Size = New System.Drawing.Size(260, 25)
        Me.Label_ErrorStsStr.TabIndex = 0
        Me.Label_ErrorStsStr.Text = "Label1"
        Me.Label_ErrorStsStr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_PrinterStsStr
        '
        Me.Label_PrinterStsStr.BackColor = System.Drawing.Color.White
        Me.Label_PrinterStsStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrinterStsStr.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_PrinterStsStr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PrinterStsStr.Location = New System.Drawing.Point(398, 17)
        Me.Label_PrinterStsStr.Name = "Label_PrinterStsStr"
        Me.Label_PrinterStsStr.Size = New System.Drawing.Size(260, 25)
        Me.Label_PrinterStsStr.TabIndex = 0
        Me.Label_PrinterStsStr.Text = "Label1"
        Me.Label_PrinterStsStr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(338, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(54, 26)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "Printer Status:"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RecSelectorUnit
        '
        Me.Label_RecSelectorUnit.AutoSize = True
        Me.Label_RecSelectorUnit.Location = New System.Drawing.Point(75, 75)
        Me.Label_RecSelectorUnit.Name = "Label_RecSelectorUnit"
        Me.Label_RecSelectorUnit.Size = New System.Drawing.Size(55, 12)
        Me.Label_RecSelectorUnit.TabIndex = 0
        Me.Label_RecSelectorUnit.Text = "Record(s)"
        Me.Label_RecSelectorUnit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_NumOfTotalRec
        '
        Me.Label_NumOfTotalRec.BackColor = System.Drawing.Color.White
        Me.Label_NumOfTotalRec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_NumOfTotalRec.Location = New System.Drawing.Point(77, 57)
        Me.Label_NumOfTotalRec.Name = "Label_NumOfTotalRec"
        Me.Label_NumOfTotalRec.Size = New System.Drawing.Size(41, 16)
        Me.Label_NumOfTotalRec.TabIndex = 0
        Me.Label_NumOfTotalRec.Text = "Label1"
        Me.Label_NumOfTotalRec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RecSelecter
        '
        Me.RecSelecter.Enabled = False
        Me.RecSelecter.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RecSelecter.Location = New System.Drawing.Point(3, 56)
        Me.RecSelecter.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.RecSelecter.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.RecSelecter.Name = "RecSelecter"
        Me.RecSelecter.Size = New System.Drawing.Size(54, 28)
        Me.RecSelecter.TabIndex = 1
        Me.RecSelecter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_RecNo
        '
        Me.Label_RecNo.BackColor = System.Drawing.Color.White
        Me.Label_RecNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RecNo.Location = New System.Drawing.Point(78, 24)
        Me.Label_RecNo.Name = "Label_RecNo"
        Me.Label_RecNo.Size = New System.Drawing.Size(40, 16)
        Me.Label_RecNo.TabIndex = 0
        Me.Label_RecNo.Text = "Label1"
        Me.Label_RecNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Record
        '
        Me.Label_Record.AutoSize = True
        Me.Label_Record.Location = New System.Drawing.Point(14, 26)
        Me.Label_Record.Name = "Label_Record"
        Me.Label_Record.Size = New System.Drawing.Size(57, 12)
        Me.Label_Record.TabIndex = 0
        Me.Label_Record.Text = "RecordNo:"
        Me.Label_Record.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RecSelectorPer
        '
        Me.Label_RecSelectorPer.AutoSize = True
        Me.Label_RecSelectorPer.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_RecSelectorPer.Location = New System.Drawing.Point(59, 61)
        Me.Label_RecSelectorPer.Name = "Label_RecSelectorPer"
        Me.Label_RecSelectorPer.Size = New System.Drawing.Size(21, 21)
        Me.Label_RecSelectorPer.TabIndex = 0
        Me.Label_RecSelectorPer.Text = "/"
        '
        'Button_GetLatestLog
        '
        Me.Button_GetLatestLog.Location = New System.Drawing.Point(552, 364)
        Me.Button_GetLatestLog.Name = "Button_GetLatestLog"
        Me.Button_GetLatestLog.Size = New System.Drawing.Size(132, 57)
        Me.Button_GetLatestLog.TabIndex = 2
        Me.Button_GetLatestLog.Text = "Get Error Log"
        Me.Button_GetLatestLog.UseVisualStyleBackColor = True
        '
        'Button_GetCurrentLog
        '
        Me.Button_GetCurrentLog.AutoEllipsis = True
        Me.Button_GetCurrentLog.Enabled = False
        Me.Button_GetCurrentLog.Location = New System.Drawing.Point(552, 466)
        Me.Button_GetCurrentLog.Name = "Button_GetCurrentLog"
        Me.Button_GetCurrentLog.Size = New System.Drawing.Size(132, 33)
        Me.Button_GetCurrentLog.TabIndex = 2
        Me.Button_GetCurrentLog.Text = "Get Current State"
        Me.Button_GetCurrentLog.UseVisualStyleBackColor = True
        Me.Button_GetCurrentLog.Visible = False
        '
        'Button_SaveLogFile
        '
        Me.Button_SaveLogFile.Location = New System.Drawing.Point(552, 428)
        Me.Button_SaveLogFile.Name = "Button_SaveLogFile"
        Me.Button_SaveLogFile.Size = New System.Drawing.Size(132, 57)
        Me.Button_SaveLogFile.TabIndex = 2
        Me.Button_SaveLogFile.Text = "Save Log..."
        Me.Button_SaveLogFile.UseVisualStyleBackColor = True
        '
        'GroupBox_RecSelecter
        '
        Me.GroupBox_RecSelecter.Controls.Add(Me.Label_RecSelectorUnit)
        Me.GroupBox_RecSelecter.Controls.Add(Me.Label_NumOfTotalRec)
        Me.GroupBox_RecSelecter.Controls.Add(Me.Label_RecNo)
        Me.GroupBox_RecSelecter.Controls.Add(Me.RecSelecter)
        Me.GroupBox_RecSelecter.Controls.Add(Me.Label_Record)
        Me.GroupBox_RecSelecter.Controls.Add(Me.Label_RecSelectorPer)
        Me.GroupBox_RecSelecter.Location = New System.Drawing.Point(552, 246)
        Me.GroupBox_RecSelecter.Name = "GroupBox_RecSelecter"
        Me.GroupBox_RecSelecter.Size = New System.Drawing.Size(132, 103)
        Me.GroupBox_RecSelecter.TabIndex = 3
        Me.GroupBox_RecSelecter.TabStop = False
        '
        'frmPrinterLogC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(697, 514)
        Me.Controls.Add(Me.GroupBox_RecSelecter)
        Me.Controls.Add(Me.Button_GetLatestLog)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button_SaveLogFile)
        Me.Controls.Add(Me.Button_GetCurrentLog)
        Me.Controls.Add(Me.GroupBox8)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(713, 999)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(713, 552)
        Me.Name = "frmPrinterLogC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Error Log"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.RecSelecter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_RecSelecter.ResumeLayout(False)
        Me.GroupBox_RecSelecter.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_Model As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_SerialNo As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_PrintPosOffset As System.Windows.Forms.Label
    Friend WithEvents Label_CutPosOffset As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label_HeatRank As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label_HeadReg As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_CWDVerSlow As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDVer600 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDVer300 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_LifeCount As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_HeadTemp As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_MediaType As System.Windows.Forms.Label
    Friend WithEvents Label_RibonLotNo As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label_MediaCode As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label_TagSerialNo As System.Windows.Forms.Label
    Friend WithEvents Label_PageCapacity As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_PageCount As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label_HumidityTemp As System.Windows.Forms.Label
    Friend WithEvents Label_MediaTemp As System.Windows.Forms.Label
    Friend WithEvents Label_NumOfTotalRec As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Timer_GetLog As System.Windows.Forms.Timer
    Friend WithEvents Label_RecSelectorUnit As System.Windows.Forms.Label
    Friend WithEvents RecSelecter As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_RecNo As System.Windows.Forms.Label
    Friend WithEvents Label_Record As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChkSumSlow As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChkSum600 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChkSum300 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label_RecSelectorPer As System.Windows.Forms.Label
    Friend WithEvents Button_GetLatestLog As System.Windows.Forms.Button
    Friend WithEvents Button_GetCurrentLog As System.Windows.Forms.Button
    Friend WithEvents Button_SaveLogFile As System.Windows.Forms.Button
    Friend WithEvents Timer_MonLED As System.Windows.Forms.Timer
    Friend WithEvents Label_PrinterStsStr As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label_PaperSensMark As System.Windows.Forms.Label
    Public WithEvents Label_PaperSensOut As System.Windows.Forms.Label
    Public WithEvents Label_PaperSensSize As System.Windows.Forms.Label
    Public WithEvents Label_PaperSensEnd As System.Windows.Forms.Label
    Public WithEvents Label_HeadVoltage As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Label_RGBSensB As System.Windows.Forms.Label
    Public WithEvents Label_RGBSensG As System.Windows.Forms.Label
    Public WithEvents Label_RGBSensR As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label_RibonSensR As System.Windows.Forms.Label
    Public WithEvents Label_RibonSensC As System.Windows.Forms.Label
    Friend WithEvents GroupBox_RecSelecter As System.Windows.Forms.GroupBox
    Friend WithEvents Label_MediaCodeStr As System.Windows.Forms.Label
    Friend WithEvents Label_ErrorStsStr As System.Windows.Forms.Label
End Class
