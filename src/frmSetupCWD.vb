''' <summary>
''' Form whose constructor builds its controls, then makes itself an MDI child of frmMain and shows
''' frmMain.
''' </summary>
Friend Class frmSetupCWD
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'この呼び出しはWindowsフォーム デザイナで必要です。
        InitializeComponent()

        'この呼び出しが MDI の子になっているかどうかを決定します。
        Me.MdiParent = frmMain

        frmMain.Show()
    End Sub
End Class
