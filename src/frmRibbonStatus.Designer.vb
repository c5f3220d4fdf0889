<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmRibbonStatus
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows Form デザイナで必要です。
		InitializeComponent()
		Me.MdiParent = frmMain
		frmMain.Show()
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
    Public WithEvents txtOffsetOP As System.Windows.Forms.TextBox
    Public WithEvents txtOffsetCyan As System.Windows.Forms.TextBox
    Public WithEvents txtOffsetMagenta As System.Windows.Forms.TextBox
    Public WithEvents txtOffsetYellow As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents txtRibbonLotNo As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    '変更するには Windows フォーム デザイナを使用してください。
    '| コード エディタを使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.txtOffsetOP = New System.Windows.Forms.TextBox()
        Me.txtOffsetCyan = New System.Windows.Forms.TextBox()
        Me.txtOffsetMagenta = New System.Windows.Forms.TextBox()
        Me.txtOffsetYellow = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtRibbonLotNo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdGet = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtMediaSize = New System.Windows.Forms.TextBox()
        Me.txtRibbonCounter = New System.Windows.Forms.TextBox()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.txtOffsetOP)
        Me.Frame1.Controls.Add(Me.txtOffsetCyan)
        Me.Frame1.Controls.Add(Me.txtOffsetMagenta)
        Me.Frame1.Controls.Add(Me.txtOffsetYellow)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.ForeColor = System.Drawing.Color.Blue
        Me.Frame1.Location = New System.Drawing.Point(15, 94)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(145, 135)
        Me.Frame1.TabIndex = 5
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Offset"
        '
        'txtOffsetOP
        '
        Me.txtOffsetOP.AcceptsReturn = True
        Me.txtOffsetOP.BackColor = System.Drawing.SystemColors.Window
        Me.txtOffsetOP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOffsetOP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOffsetOP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOffsetOP.Location = New System.Drawing.Point(60, 102)
        Me.txtOffsetOP.MaxLength = 0
        Me.txtOffsetOP.Name = "txtOffsetOP"
        Me.txtOffsetOP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOffsetOP.Size = New System.Drawing.Size(53, 19)
        Me.txtOffsetOP.TabIndex = 12
        Me.txtOffsetOP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOffsetCyan
        '
        Me.txtOffsetCyan.AcceptsReturn = True
        Me.txtOffsetCyan.BackColor = System.Drawing.SystemColors.Window
        Me.txtOffsetCyan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOffsetCyan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOffsetCyan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOffsetCyan.Location = New System.Drawing.Point(60, 76)
        Me.txtOffsetCyan.MaxLength = 0
        Me.txtOffsetCyan.Name = "txtOffsetCyan"
        Me.txtOffsetCyan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOffsetCyan.Size = New System.Drawing.Size(53, 19)
        Me.txtOffsetCyan.TabIndex = 10
        Me.txtOffsetCyan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOffsetMagenta
        '
        Me.txtOffsetMagenta.AcceptsReturn = True
        Me.txtOffsetMagenta.BackColor = System.Drawing.SystemColors.Window
        Me.txtOffsetMagenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOffsetMagenta.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOffsetMagenta.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOffsetMagenta.Location = New System.Drawing.Point(60, 49)
        Me.txtOffsetMagenta.MaxLength = 0
        Me.txtOffsetMagenta.Name = "txtOffsetMagenta"
        Me.txtOffsetMagenta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOffsetMagenta.Size = New System.Drawing.Size(53, 19)
        Me.txtOffsetMagenta.TabIndex = 8
        Me.txtOffsetMagenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOffsetYellow
        '
        Me.txtOffsetYellow.AcceptsReturn = True
        Me.txtOffsetYellow.BackColor = System.Drawing.SystemColors.Window
        Me.txtOffsetYellow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOffsetYellow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOffsetYellow.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOffsetYellow.Location = New System.Drawing.Point(60, 22)
        Me.txtOffsetYellow.MaxLength = 0
        Me.txtOffsetYellow.Name = "txtOffsetYellow"
        Me.txtOffsetYellow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOffsetYellow.Size = New System.Drawing.Size(53, 19)
        Me.txtOffsetYellow.TabIndex = 6
        Me.txtOffsetYellow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(34, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(22, 12)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "OP:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(23, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(33, 12)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Cyan:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(50, 12)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Magenta:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(12, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(44, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Yellowr:"
        '
        'txtRibbonLotNo
        '
        Me.txtRibbonLotNo.AcceptsReturn = True
        Me.txtRibbonLotNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtRibbonLotNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRibbonLotNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRibbonLotNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRibbonLotNo.Location = New System.Drawing.Point(131, 68)
        Me.txtRibbonLotNo.MaxLength = 0
        Me.txtRibbonLotNo.Name = "txtRibbonLotNo"
        Me.txtRibbonLotNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRibbonLotNo.Size = New System.Drawing.Size(149, 19)
        Me.txtRibbonLotNo.TabIndex = 3
        Me.txtRibbonLotNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(37, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(80, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Ribbon Lot No:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(31, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(86, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ribbon Counter:"
        '
        'cmdGet
        '
        Me.cmdGet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGet.Location = New System.Drawing.Point(180, 198)
        Me.cmdGet.Name = "cmdGet"
        Me.cmdGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGet.Size = New System.Drawing.Size(90, 26)
        Me.cmdGet.TabIndex = 1
        Me.cmdGet.Text = "Get"
        Me.cmdGet.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(55, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(62, 12)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Media Size:"
        '
        'txtMediaSize
        '
        Me.txtMediaSize.AcceptsReturn = True
        Me.txtMediaSize.BackColor = System.Drawing.SystemColors.Window
        Me.txtMediaSize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMediaSize.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMediaSize.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMediaSize.Location = New System.Drawing.Point(131, 12)
        Me.txtMediaSize.MaxLength = 0
        Me.txtMediaSize.Name = "txtMediaSize"
        Me.txtMediaSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMediaSize.Size = New System.Drawing.Size(51, 19)
        Me.txtMediaSize.TabIndex = 2
        Me.txtMediaSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRibbonCounter
        '
        Me.txtRibbonCounter.AcceptsReturn = True
        Me.txtRibbonCounter.BackColor = System.Drawing.SystemColors.Window
        Me.txtRibbonCounter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRibbonCounter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRibbonCounter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRibbonCounter.Location = New System.Drawing.Point(131, 40)
        Me.txtRibbonCounter.MaxLength = 0
        Me.txtRibbonCounter.Name = "txtRibbonCounter"
        Me.txtRibbonCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRibbonCounter.Size = New System.Drawing.Size(51, 19)
        Me.txtRibbonCounter.TabIndex = 2
        Me.txtRibbonCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmRibbonStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(294, 262)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.txtRibbonLotNo)
        Me.Controls.Add(Me.txtMediaSize)
        Me.Controls.Add(Me.txtRibbonCounter)
        Me.Controls.Add(Me.cmdGet)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(450, 500)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 290)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(300, 290)
        Me.Name = "frmRibbonStatus"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents cmdGet As System.Windows.Forms.Button
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtMediaSize As System.Windows.Forms.TextBox
    Public WithEvents txtRibbonCounter As System.Windows.Forms.TextBox
#End Region 
End Class
