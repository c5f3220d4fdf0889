Option Strict Off
Option Explicit On

Imports System.IO
Module Module1

    Public Structure FNStructType
        Public path As String
        Public Name As String
        Public Type As String
    End Structure

    Public FilePath1 As String
    Public FilePath2 As String

    Public Const HelpFile As String = "CW-ToolsHelp_E.CHM"

    ''' <summary>
    ''' Refresh paints the splash before Sleep, since no message loop runs yet; DoEvents lets a host
    ''' that shows windows through its event queue (Mono) map and paint it too. Sleep blocks this
    ''' thread for one second, then frmMain runs as the main window.
    ''' </summary>
    Public Sub Main()

        ' スプラッシュの表示
        frmSplash.Show()
        frmSplash.Refresh()
        Application.DoEvents()

        ' Mainフォームがあらわれないように
        ' スプラッシュフォームの表示は１秒まで
        System.Threading.Thread.Sleep(1000)
        frmSplash.Close()

        Application.Run(frmMain)
    End Sub

    Public Sub ParseFileName(ByRef fname As String, ByRef FnStruct As FNStructType)

        ' changes drive
        If InStr(fname, ":") > 1 Then
            ChDrive(fname)
        End If

        ' check for subdirectory
        Dim A As Short
        Dim B As Short
        B = 0
        ' A ends at the last directory separator ("\" on Windows), or 0 if there is none. For
        ' "C:\a\b.txt", A = 5, giving path "C:\a\", name "b.txt" and type "txt".
        Do
            A = B
            B = CShort(InStr(B + 1, fname, IO.Path.DirectorySeparatorChar))
        Loop While B > 0
        FnStruct.path = Microsoft.VisualBasic.Left(fname, A)
        FnStruct.Name = Microsoft.VisualBasic.Right(fname, Len(fname) - A)
        ' The type is always the last three characters, so "x.jpeg" gives "peg".
        FnStruct.Type = Microsoft.VisualBasic.Right(StrConv(FnStruct.Name, VbStrConv.Lowercase), 3) ' 大文字を小文字にして最後から３文字をとり出す
    End Sub

    Public Function getArgument() As String()
        Dim tmpArray() As String
        Dim ret() As String
        ' The arguments after the program's own name, split as the runtime splits them: a quoted
        ' argument stays whole, without its quotes. An empty command line gives no element.
        tmpArray = Environment.GetCommandLineArgs().Skip(1).ToArray()
        ret = CType(Microsoft.VisualBasic.Compatibility.VB6.CopyArray(tmpArray), String())
        Return ret
    End Function

    ' check if file exists
    Public Function FileExists(ByVal FileName As String) As Boolean
        Dim attr As Short
        ' ensure the filename is valid
        If Microsoft.VisualBasic.Len(FileName) = 0 Or InStr(FileName, "*") > 0 Or InStr(FileName, "?") > 0 Then
            FileExists = False
            Exit Function
        End If
        On Error GoTo Catch1
        attr = GetAttr(FileName)
        ' Directories and any GetAttr error both return False.
        FileExists = (attr And vbDirectory) = 0
        GoTo Finally1
Catch1:
        FileExists = False
        Resume Finally1
Finally1:
        On Error GoTo 0
    End Function

    ' add a path when necessary
    '[AddPath] Function
    ' Returns a Fully Qualified pathname
    '     Param1: path portion
    '     Param2: filename
    '
    ' Note: This does not check for a semicolon separated
    '       path (ala PROMPT). You should therefore pass
    '       a valid path. All this function does is concatenate
    '       the values with a separator if necessary
    Public Function AddPath(ByRef ph As String, ByRef fn As String) As String
        ' A separator is added only when ph does not already end in one.
        If Microsoft.VisualBasic.Right(ph, 1) = "\" Then
            AddPath = ph & fn
        Else
            AddPath = ph & "\" & fn
        End If
    End Function
End Module
