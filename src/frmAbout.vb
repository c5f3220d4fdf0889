Option Strict Off
Option Explicit On
''' <summary>
''' Help > About: program name and version.
''' </summary>
Friend Class frmAbout

    ''' <summary>
    ''' Window caption, applied in the Load handler below.
    ''' </summary>
    Private Const Title As String = "About DS2-Tools"

    Private Sub frmAbout_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
        ' The version comes from the application's assembly information at run time, so this label
        ' needs no edit when the version number changes.
        labVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class
