' Stand-in for the one member of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility)
' that the program calls; that library is not on this machine.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Public Module Support
        ''' <summary>Returns a shallow copy of the array.</summary>
        Public Function CopyArray(ByVal SourceArray As System.Array) As System.Array
            If SourceArray Is Nothing Then Return Nothing
            Return CType(SourceArray.Clone(), System.Array)
        End Function
    End Module
End Namespace
