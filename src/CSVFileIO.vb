' Writes log data to a CSV file, one line per write call. The path comes either from Filename or
' from a save dialog. Opening overwrites any existing file and resets two flags, so INFO and REC
' lines each get one header row the first time that kind is written. Every write goes through
' _Write, which drops lines while no file is open.
Imports System.IO

Public Class CSVFileIO

	Private sCsvFilename As String = ""
    Private csvWriter As StreamWriter
    Private bOpend As Boolean = False
    Private bWriteHeader1 As Boolean
    Private bWriteHeader2 As Boolean

    Private Const PREFIX1 As String = "INFO,"
    Private Const PREFIX2 As String = "REC,"

    Public Property Filename() As String
        Get
            Return sCsvFilename
        End Get
        Set(ByVal sFilePath As String)
            ' The token is matched without regard to case, so $DATE or $date in a path such as
            ' log_$date.csv becomes the current time in yyyyMMdd-HHmm form, and the rest keeps its
            ' case.
            Dim sName As String = sFilePath.ToUpper()
            Dim iDatePos As Integer = sName.IndexOf("$DATE")
            If iDatePos >= 0 Then
                Dim sDate As String = Format(Now, "yyyyMMdd-HHmm")
                sName = Replace(sFilePath, "$DATE", sDate, Compare:=CompareMethod.Text)
            Else
                sName = sFilePath
            End If
            sCsvFilename = sName
        End Set
    End Property


	Public Function Open() As Boolean
        Return _OpenCsvFile()
	End Function

	Public Function OpenWithDialog() As Boolean
		Dim fdlg As New SaveFileDialog()

		fdlg.Title = "Save log data to csv file"
		Dim sDate As String = Format(Now, "yyyyMMdd-HHmm")
		fdlg.FileName = "CX2Log_" & sDate & ".csv"
		fdlg.Filter = "CSV File|*.csv|All|*.*"
		fdlg.RestoreDirectory = True

		If fdlg.ShowDialog() = DialogResult.OK Then
            ' Set directly rather than through Filename, so no $DATE substitution is applied to
            ' the chosen path.
            sCsvFilename = fdlg.FileName
            Return _OpenCsvFile()
		End If
		Return False
    End Function

    Public Sub Close()
        ' Needs a prior successful open, since csvWriter is only created in _OpenCsvFile.
        csvWriter.Close()
        bOpend = False
    End Sub


    Public Function WriteLogInfo(ByRef logData As CX2Protocol.LogInfoStruct) As Integer
        On Error GoTo L0

        Dim sbuf As String
        If Not bWriteHeader1 Then
            sbuf = PREFIX1 & logData.HeaderString()
            _Write(sbuf)
            bWriteHeader1 = True
        End If

        sbuf = PREFIX1 & logData.ContentsString()
        _Write(sbuf)
        ' The returned length counts only the data line, not a header written in the same call; on
        ' error -1 is returned instead.
        Return sbuf.Length

L0:
        ShowErrorInifo()
        Return -1
    End Function

    Public Function WriteLogRecord(ByRef recData As CX2Protocol.LogRecordStruct) As Integer

        Dim sbuf As String
        ' This flag is shared by all three REC writers, so whichever runs first after an open
        ' fixes the header form for the file.
        If Not bWriteHeader2 Then
            sbuf = PREFIX2 & recData.HeaderString()
            _Write(sbuf)
            bWriteHeader2 = True
        End If

        sbuf = PREFIX2 & recData.ContentsString()
        _Write(sbuf)
        Return sbuf.Length
    End Function

    Public Function WriteLogRecordWithTimeStamp(ByRef recData As CX2Protocol.LogRecordStruct, ByVal elapseMsec As Integer) As Integer

        Dim sbuf As String
        If Not bWriteHeader2 Then
            sbuf = "REC,sec," & recData.HeaderString()
            _Write(sbuf)
            bWriteHeader2 = True
        End If

        ' For example, 1234 ms is written as "1.234", with a point whatever the culture.
        Dim sec As Double = elapseMsec / 1000
        sbuf = PREFIX2 & sec.ToString("0.000", Globalization.CultureInfo.InvariantCulture) & "," & recData.ContentsString()
        _Write(sbuf)
        Return sbuf.Length
    End Function


    Public Function WriteLogRecordShrink(ByRef recData As CX2Protocol.LogRecordStruct) As Integer

        Dim sbuf As String
        If Not bWriteHeader2 Then
            sbuf = PREFIX2 & recData.HeaderStringShrink()
            _Write(sbuf)
            bWriteHeader2 = True
        End If

        sbuf = PREFIX2 & recData.ContentsStringShrink()
        _Write(sbuf)
        Return sbuf.Length
    End Function


    Public Sub WriteOneLine(ByRef strData As String)
        _Write(strData)
    End Sub


    Private Function _OpenCsvFile() As Boolean
        On Error GoTo L0
        If bOpend Then
            Close()
        End If
        ' False means an existing file is overwritten; if opening fails, control jumps to L0 and
        ' the function returns its default False.
        csvWriter = New StreamWriter(sCsvFilename, False)
        bOpend = True
        bWriteHeader1 = False
        bWriteHeader2 = False
        Return True

L0:
        ShowErrorInifo()
    End Function

    Private Sub _Write(ByRef strData As String)
        On Error GoTo L0
        ' Writes made before a successful open are silently dropped, while the calling write
        ' methods still return the line length.
        If Not bOpend Then
            Return
        End If

		csvWriter.WriteLine(strData)
		Return

L0:
		ShowErrorInifo()
    End Sub


    Private Sub ShowErrorInifo()
	End Sub

End Class
