' Stand-in for WMI (GetObject("winmgmts:...")), which is not here. The program's own GetObject is
' bound before the Visual Basic runtime's; it answers the "winmgmts:" moniker with a service whose
' ExecQuery lists the other USB devices named in the state (USB_OTHER_DEVICES, device ids split
' by ";"), then the stand-in printer's USB device and, after it, its print-port child, from the
' state of the printer stand-in (stubs/Cx2Stat.vb).
Module Wmi
    Public Function GetObject(ByVal PathName As String) As Object
        If PathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then Return New WmiService()
        Return Interaction.GetObject(PathName)
    End Function
End Module

''' <summary>The WMI service; only Win32_USBControllerDevice can be queried.</summary>
Public Class WmiService
    Public Function ExecQuery(ByVal query As String) As List(Of WmiRecord)
        Dim records As New List(Of WmiRecord)
        If query.IndexOf("Win32_USBControllerDevice", StringComparison.OrdinalIgnoreCase) < 0 Then Return records
        Dim instance As String = Cx2Stat.StateValue("SERIAL_NUMBER")
        If Cx2Stat.StateValue("USB_ISERI_SET") <> "01" Then instance = "6&1B2C3D4E&0&1"
        For Each other As String In Cx2Stat.StateValue("USB_OTHER_DEVICES").Split({";"c}, StringSplitOptions.RemoveEmptyEntries)
            records.Add(New WmiRecord(other))
        Next
        records.Add(New WmiRecord("USB\\" & Cx2Stat.StateValue("USB_ID") & "\\" & instance))
        records.Add(New WmiRecord("USBPRINT\\PHOTO_PRINTER\\7&2C3D4E5F&0&" & Cx2Stat.ConnectedPort))
        Return records
    End Function
End Class

''' <summary>One Win32_USBControllerDevice: Dependent is the path of the device it names.</summary>
Public Class WmiRecord
    Public ReadOnly Dependent As String

    Public Sub New(ByVal deviceId As String)
        Dependent = "\\.\root\cimv2:Win32_PnPEntity.DeviceID=""" & deviceId & """"
    End Sub
End Class
