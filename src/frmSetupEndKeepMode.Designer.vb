<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupEndKeepMode
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox_SW = New System.Windows.Forms.ComboBox
        Me.Button_Setup = New System.Windows.Forms.Button
        Me.Button_Get = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ComboBox_SW
        '
        Me.ComboBox_SW.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_SW.FormattingEnabled = True
        Me.ComboBox_SW.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.ComboBox_SW.Location = New System.Drawing.Point(111, 17)
        Me.ComboBox_SW.Name = "ComboBox_SW"
        Me.ComboBox_SW.Size = New System.Drawing.Size(102, 20)
        Me.ComboBox_SW.TabIndex = 0
        '
        'Button_Setup
        '
        Me.Button_Setup.Enabled = False
        Me.Button_Setup.Location = New System.Drawing.Point(127, 76)
        Me.Button_Setup.Name = "Button_Setup"
        Me.Button_Setup.Size = New System.Drawing.Size(89, 25)
        Me.Button_Setup.TabIndex = 1
        Me.Button_Setup.Text = "Setup"
        Me.Button_Setup.UseVisualStyleBackColor = True
        '
        'Button_Get
        '
        Me.Button_Get.Location = New System.Drawing.Point(127, 48)
        Me.Button_Get.Name = "Button_Get"
        Me.Button_Get.Size = New System.Drawing.Size(89, 25)
        Me.Button_Get.TabIndex = 1
        Me.Button_Get.Text = "Get"
        Me.Button_Get.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "End Keep Mode:"
        '
        'frmSetupEndKeepMode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(231, 114)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button_Get)
        Me.Controls.Add(Me.Button_Setup)
        Me.Controls.Add(Me.ComboBox_SW)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(247, 152)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(247, 152)
        Me.Name = "frmSetupEndKeepMode"
        Me.ShowIcon = False
        Me.Text = "Setup of End Keep Mode"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox_SW As System.Windows.Forms.ComboBox
    Friend WithEvents Button_Setup As System.Windows.Forms.Button
    Friend WithEvents Button_Get As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
