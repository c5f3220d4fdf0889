''' <summary>
''' The printer in use: the candidate print queues found at start-up or in Port setting, the one
''' chosen, its spooler port and the status library's handle for it.
''' </summary>
Module GetCvPort

    ''' <summary>Handle from Cx2Stat.CvInitialize; -1 while no printer is connected.</summary>
    Public CvPort As Integer = -1

    ''' <summary>Number of queues held in PrinterName.</summary>
    Public PrinterNum As Integer

    ''' <summary>Names of the queues whose port is a USB port, room for 256 of them.</summary>
    Public PrinterName(255) As String

    ''' <summary>Index into PrinterName of the chosen queue.</summary>
    Public Printeridx As Integer

    ''' <summary>Spooler port of the chosen queue, such as "USB001".</summary>
    Public PrinterPortName As String = ""

    ''' <summary>
    ''' Returns the spooler port of a print queue, read from the queue's registry key; "" when the
    ''' queue or its Port value is missing.
    ''' </summary>
    Public Function GetPortName(ByVal printerName As String) As String
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey( _
            "SYSTEM\CurrentControlSet\Control\Print\Printers\" & printerName)
            If key Is Nothing Then Return ""
            Return CStr(key.GetValue("Port", ""))
        End Using
    End Function
End Module
