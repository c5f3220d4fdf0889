''' <summary>
''' Holds two standalone helpers: a message popup that closes itself after a timeout, shown through
''' WScript.Shell, and a formatter that splits a string into space-separated two-character groups.
''' </summary>
Module ModuleUtil

    Public Sub MsgBoxAuto(ByRef messageStr As String, Optional showSec As Integer = 3, Optional btnOpt As Integer = vbOKOnly)
        Dim WShell As Object

        WShell = CreateObject("WScript.Shell")
        ' The popup dismisses itself after showSec seconds, 3 by default.
        WShell.Popup(messageStr, showSec, "     Message     ", btnOpt)
    End Sub

    Public Function ConvertHexString(ByRef srcStr As String) As String
        Dim retStr As String
        retStr = ""

        If srcStr.ToUpper = "ERROR" Then
            Return srcStr
        Else
            ' The string is walked in pairs from position 1, so "0A1B2" gives "0A 1B 2 ", with a
            ' trailing space and a one-character last group when the length is odd.
            For ii As Integer = 1 To srcStr.Length Step 2
                retStr &= Mid(srcStr, ii, 2) & " "
            Next ii
            Return retStr
        End If
    End Function

End Module
