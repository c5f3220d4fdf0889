<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmControlAct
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
        Me.TextBox_Type = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox_Parameter1 = New System.Windows.Forms.TextBox
        Me.TextBox_Parameter2 = New System.Windows.Forms.TextBox
        Me.TextBox_Option = New System.Windows.Forms.TextBox
        Me.Button_Send = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label_Result = New System.Windows.Forms.Label
        Me.Timer_PolResult = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox_Type
        '
        Me.TextBox_Type.Location = New System.Drawing.Point(151, 20)
        Me.TextBox_Type.Name = "TextBox_Type"
        Me.TextBox_Type.Size = New System.Drawing.Size(42, 19)
        Me.TextBox_Type.TabIndex = 0
        Me.TextBox_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ModuleType(0..99)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Parameter1(0..99)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Parameter2(0..99999999)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Option"
        '
        'TextBox_Parameter1
        '
        Me.TextBox_Parameter1.Location = New System.Drawing.Point(151, 41)
        Me.TextBox_Parameter1.Name = "TextBox_Parameter1"
        Me.TextBox_Parameter1.Size = New System.Drawing.Size(42, 19)
        Me.TextBox_Parameter1.TabIndex = 1
        Me.TextBox_Parameter1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Parameter2
        '
        Me.TextBox_Parameter2.Location = New System.Drawing.Point(151, 62)
        Me.TextBox_Parameter2.Name = "TextBox_Parameter2"
        Me.TextBox_Parameter2.Size = New System.Drawing.Size(91, 19)
        Me.TextBox_Parameter2.TabIndex = 2
        Me.TextBox_Parameter2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Option
        '
        Me.TextBox_Option.Location = New System.Drawing.Point(151, 83)
        Me.TextBox_Option.Name = "TextBox_Option"
        Me.TextBox_Option.ReadOnly = True
        Me.TextBox_Option.Size = New System.Drawing.Size(42, 19)
        Me.TextBox_Option.TabIndex = 3
        Me.TextBox_Option.Text = "00"
        Me.TextBox_Option.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_Send
        '
        Me.Button_Send.Location = New System.Drawing.Point(156, 143)
        Me.Button_Send.Name = "Button_Send"
        Me.Button_Send.Size = New System.Drawing.Size(107, 21)
        Me.Button_Send.TabIndex = 2
        Me.Button_Send.Text = "Send"
        Me.Button_Send.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox_Option)
        Me.GroupBox1.Controls.Add(Me.TextBox_Parameter2)
        Me.GroupBox1.Controls.Add(Me.TextBox_Parameter1)
        Me.GroupBox1.Controls.Add(Me.TextBox_Type)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(252, 117)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Control command"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label_Result)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 132)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(129, 35)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 12)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Result"
        '
        'Label_Result
        '
        Me.Label_Result.BackColor = System.Drawing.Color.White
        Me.Label_Result.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Result.Location = New System.Drawing.Point(54, 12)
        Me.Label_Result.Name = "Label_Result"
        Me.Label_Result.Size = New System.Drawing.Size(69, 19)
        Me.Label_Result.TabIndex = 0
        Me.Label_Result.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer_PolResult
        '
        '
        'frmControlAct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 184)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button_Send)
        Me.MaximumSize = New System.Drawing.Size(300, 222)
        Me.MinimumSize = New System.Drawing.Size(300, 222)
        Me.Name = "frmControlAct"
        Me.Text = "Control Actuator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBox_Type As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Parameter1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Parameter2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Option As System.Windows.Forms.TextBox
    Friend WithEvents Button_Send As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Result As System.Windows.Forms.Label
    Friend WithEvents Timer_PolResult As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
