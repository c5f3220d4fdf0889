''' <summary>
''' Shows a modeless progress window that a long-running caller updates through the message, bar
''' value and step members, and polls through IsAborting. Show clears the abort flag and marks the
''' window as showing. While it is showing, both a user close and the cancel button only set the
''' abort flag and the Abort result, so the window closes only through Close. ShowDialog returns
''' Abort without displaying anything.
''' </summary>
Public Class frmProgress

#Region "プログレス処理"
    Private bAborting As Boolean = False
    Private bShowing As Boolean = False

    ''' <summary>
    ''' Modal display is not offered: callers get Abort back and no window appears.
    ''' </summary>
    Public Shadows Function ShowDialog() As System.Windows.Forms.DialogResult
        Return System.Windows.Forms.DialogResult.Abort
    End Function

    Public Shadows Sub Show()
        ' ダイアログボックス作成
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        bAborting = False
        MyBase.Show()
        bShowing = True
    End Sub

    Public Shadows Sub Close()
        ' ダイアログ終了
        bShowing = False
        MyBase.Close()
    End Sub

    Private Sub Abort()
        bAborting = True
        Me.DialogResult = DialogResult.Abort
    End Sub

    Private Sub frmProgress_Closing( _
            ByVal sender As Object, _
            ByVal e As System.ComponentModel.CancelEventArgs) _
            Handles MyBase.Closing

        If bShowing Then
            ' 閉じようとしたら自動的に中止にする
            Abort()
            ' Cancelling keeps the window open until Close is called, so a close request acts only
            ' as an abort signal.
            e.Cancel = True
        Else
            e.Cancel = False
        End If
    End Sub

    Public ReadOnly Property IsAborting() As Boolean
        Get
            Return bAborting
        End Get
    End Property

    Public WriteOnly Property ProgressMsg() As String
        Set(ByVal Value As String)
            Label_Progress.Text = Value
        End Set
    End Property

    Public WriteOnly Property ProgressValue() As Integer
        Set(ByVal Value As Integer)
            ProgressBar_Proc.Value = Value
        End Set
    End Property
    Public Sub PerformStep()
        ProgressBar_Proc.PerformStep()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Abort()
    End Sub
#End Region
End Class
