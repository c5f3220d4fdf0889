' Stand-in for the Windows Script Host's WScript.Shell COM object, which is not here:
' CreateObject("WScript.Shell") makes this class. Only the members the program calls.
<System.Runtime.InteropServices.ProgId("WScript.Shell")>
Public Class WScriptShell

    ''' <summary>Environment variables; every kind reads the process environment.</summary>
    Public Function Environment(ByVal kind As String) As WshEnvironment
        Return New WshEnvironment()
    End Function

    ''' <summary>
    ''' Shows text in a message window that closes itself after seconds (0: stays until closed).
    ''' Returns the button's MsgBoxResult, or -1 when the time ran out.
    ''' </summary>
    Public Function Popup(ByVal text As String, Optional ByVal seconds As Integer = 0, Optional ByVal title As String = "", Optional ByVal type As Integer = 0) As Integer
        Using box As New Form(), label As New Label(), ok As New Button(), timer As New Timer()
            box.Text = title
            box.FormBorderStyle = FormBorderStyle.FixedDialog
            box.StartPosition = FormStartPosition.CenterScreen
            box.ClientSize = New Size(300, 90)
            label.SetBounds(10, 10, 280, 40)
            label.Text = text
            ok.SetBounds(115, 55, 70, 25)
            ok.Text = "OK"
            ok.DialogResult = DialogResult.OK
            box.Controls.AddRange(New Control() {label, ok})
            box.AcceptButton = ok
            If seconds > 0 Then
                timer.Interval = seconds * 1000
                AddHandler timer.Tick, Sub() box.DialogResult = DialogResult.Abort
                timer.Start()
            End If
            Return If(box.ShowDialog() = DialogResult.OK, MsgBoxResult.Ok, -1)
        End Using
    End Function
End Class

''' <summary>The collection that WScriptShell.Environment returns.</summary>
Public Class WshEnvironment
    Default Public ReadOnly Property Item(ByVal name As String) As String
        Get
            Return If(System.Environment.GetEnvironmentVariable(name), "")
        End Get
    End Property
End Class
