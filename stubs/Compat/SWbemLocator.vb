' Stand-in for WMI's scripting object (WbemScripting.SWbemLocator), which is not available here
' (Mono does not implement WMI). It answers only the calls the add-in makes: ConnectServer,
' ExecQuery on Win32_LogicalDisk, and the disk's VolumeSerialNumber. The serial number is derived
' from this machine's id (/etc/machine-id), so it differs between machines and stays the same on one.
Imports System.Runtime.InteropServices

Namespace WbemScripting

<ProgId("WbemScripting.SWbemLocator")> _
Public Class SWbemLocator

    Public Function ConnectServer(Optional ByVal strServer As String = ".", Optional ByVal strNamespace As String = "root\cimv2") As SWbemServices
        Return New SWbemServices
    End Function

End Class

Public Class SWbemServices

    ''' <summary>
    ''' Whatever the query, the answer is the one logical disk of this machine.
    ''' </summary>
    Public Function ExecQuery(ByVal strQuery As String) As System.Collections.IEnumerable
        Return New SWbemObject() {New SWbemObject}
    End Function

End Class

Public Class SWbemObject

    ''' <summary>
    ''' Eight hex digits, as WMI gives a volume serial number.
    ''' </summary>
    Public ReadOnly Property VolumeSerialNumber() As String
        Get
            Dim id As String = Environment.MachineName
            If System.IO.File.Exists("/etc/machine-id") Then
                id = System.IO.File.ReadAllText("/etc/machine-id").Trim()
            End If
            Dim hash As Byte() = System.Security.Cryptography.MD5.Create().ComputeHash(System.Text.Encoding.ASCII.GetBytes(id))
            Return BitConverter.ToUInt32(hash, 0).ToString("X8")
        End Get
    End Property

End Class

End Namespace
