''' <summary>
''' Splash shown by Module1.Main for one second at start-up.
''' </summary>
Friend Class frmSplash

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        labVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub
End Class
