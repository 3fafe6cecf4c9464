''' <summary>
''' Identifiers of this computer that a licence request carries and the licence check compares:
''' the host's serial number and the system disk's serial number.
''' </summary>
Module Support

    ''' <summary>
    ''' The host's serial number, as its installation stores it in the registry; empty when the key
    ''' or the value is missing.
    ''' </summary>
    Public Function GetInventorSerialNumber() As String
        Dim oSerial As Object = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Autodesk\Inventor\RegistryVersion13.0", "SerialNumber", "")
        If oSerial Is Nothing Then Return ""
        Return CStr(oSerial)
    End Function

    ''' <summary>
    ''' Volume serial number of the system drive (C:), read through WMI's scripting object; empty when
    ''' WMI gives no disk.
    ''' </summary>
    Public Function GetHDSerialNumber() As String
        Dim oLocator As Object = CreateObject("WbemScripting.SWbemLocator")
        Dim oService As Object = oLocator.ConnectServer(".", "root\cimv2")
        Dim oDisks As Object = oService.ExecQuery("SELECT VolumeSerialNumber FROM Win32_LogicalDisk WHERE DeviceID='C:'")
        Dim oDisk As Object
        For Each oDisk In oDisks
            Return CStr(oDisk.VolumeSerialNumber)
        Next
        Return ""
    End Function

End Module
