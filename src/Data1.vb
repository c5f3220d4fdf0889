' Shared program-wide state: two rank values, five-element color name and color value arrays, a
' version file name, and a five-field print-mode record.
Imports System.String

Module Data1
    Structure PrintModeData
        Dim MediaSelect As Short
        Dim PrintMode As Short
        Dim STBPitch As Short
        Dim STBCoef As Short
        Dim OPData As Short
    End Structure
    Public HeadRank As Short
    Public HeatRank As Short

    Public ColorStr(4) As String
    Public LColor(4) As Integer

    Public Version_File_Name As String

End Module
