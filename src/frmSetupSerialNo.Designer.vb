<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupSerialNo
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MdiParent = frmMain
        frmMain.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents txtSerialNo As System.Windows.Forms.TextBox
    Public WithEvents cmdGet As System.Windows.Forms.Button
    Public WithEvents cmdSetup As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtSerialNo = New System.Windows.Forms.TextBox
        Me.cmdGet = New System.Windows.Forms.Button
        Me.cmdSetup = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtSerialNo
        '
        Me.txtSerialNo.Location = New System.Drawing.Point(96, 28)
        Me.txtSerialNo.MaxLength = 30
        Me.txtSerialNo.Name = "txtSerialNo"
        Me.txtSerialNo.Size = New System.Drawing.Size(200, 19)
        Me.txtSerialNo.TabIndex = 3
        '
        'cmdGet
        '
        Me.cmdGet.Location = New System.Drawing.Point(214, 61)
        Me.cmdGet.Name = "cmdGet"
        Me.cmdGet.Size = New System.Drawing.Size(89, 25)
        Me.cmdGet.TabIndex = 0
        Me.cmdGet.Text = "Get"
        Me.cmdGet.UseVisualStyleBackColor = True
        '
        'cmdSetup
        '
        Me.cmdSetup.Location = New System.Drawing.Point(214, 89)
        Me.cmdSetup.Name = "cmdSetup"
        Me.cmdSetup.Size = New System.Drawing.Size(89, 25)
        Me.cmdSetup.TabIndex = 1
        Me.cmdSetup.Text = "Setup"
        Me.cmdSetup.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Serial No:"
        '
        'frmSetupSerialNo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(310, 124)
        Me.Controls.Add(Me.txtSerialNo)
        Me.Controls.Add(Me.cmdGet)
        Me.Controls.Add(Me.cmdSetup)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetupSerialNo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
