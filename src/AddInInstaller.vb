' Hooks the setup program's install and uninstall steps so that the add-in assembly is registered
' with COM, or unregistered, by running the .NET regasm tool on itself. Install and Uninstall
' first run the base installer step. They then pass a regasm switch to RegAsm, which finds the
' tool through GetRegAsm_exe and waits for it to finish. If no regasm is found, a message box is
' shown and the step starts nothing.
Imports System.ComponentModel
Imports System.Configuration.Install
Imports System.Reflection
Imports Microsoft.Win32
Imports System.IO
Imports System.Diagnostics

''' <summary>
''' RunInstaller(True) lets installer tools and setup custom actions find and run this class.
''' </summary>
<RunInstaller(True)> _
Public Class AddInInstaller
    Inherits Installer
    Private components As System.ComponentModel.IContainer

    <DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'instalace
    <Security.Permissions.SecurityPermission( _
        Security.Permissions.SecurityAction.Demand)> _
    Public Overrides Sub Install(ByVal savedState As System.Collections.IDictionary)
        MyBase.Install(savedState)
        ' /codebase also records the assembly's file path, so COM can load it from the install
        ' folder.
        RegAsm("/codebase")
    End Sub

    'odinstalace
    <Security.Permissions.SecurityPermission( _
        Security.Permissions.SecurityAction.Demand)> _
    Public Overrides Sub Uninstall(ByVal savedState As System.Collections.IDictionary)
        MyBase.Uninstall(savedState)
        RegAsm("/u")
    End Sub

    'Spusti regasm
    Private Sub RegAsm(ByVal parameters As String)
        Dim asmLocation As String = System.Reflection.Assembly.GetExecutingAssembly.Location
       
        Dim regasmProcess As New Process
        Dim startInfo As New ProcessStartInfo

        With startInfo
            .CreateNoWindow = True
            .ErrorDialog = False
            .UseShellExecute = False
            .FileName = GetRegAsm_exe()
            ' The assembly path is quoted so that a folder containing spaces stays one argument,
            ' e.g. "C:\Program Files\App\a.dll" /codebase.
            .Arguments = """" & asmLocation & """ " & parameters
        End With

        ' GetRegAsm_exe returns Nothing when it finds no tool, and VB compares Nothing as equal to
        ' "", so no process is started then.
        If startInfo.FileName <> "" Then
            regasmProcess.StartInfo = startInfo

            regasmProcess.Start()
            ' Waiting keeps the install step from finishing before registration does.
            regasmProcess.WaitForExit()
        End If
    End Sub

    'Locates the File Name/Location of the 2.0 or 3.5 Version of RegAsm
    'Returns Nothing if the correct version cannot be found
    Private Function GetRegAsm_exe() As String
        Dim pathPattern As String = "..\.." 'Base path where the NET Framework is installed.
        ' Goes two levels up from the runtime folder, e.g.
        ' C:\Windows\Microsoft.NET\Framework\v2.0.50727\ becomes C:\Windows\Microsoft.NET.
        Dim pathBase As String = _
            System.IO.Path.GetFullPath( _
             System.IO.Path.Combine( _
             System.Runtime.InteropServices.RuntimeEnvironment.GetRuntimeDirectory _
            , pathPattern) _
           ) 'Cleans up the above, to return just the Framework Folder Path.

        ' The 64-bit folder is tried first and the 32-bit one second, both under the running
        ' runtime's version folder.
        Dim regAsmPath As String = pathBase & "\Framework64\" & _
            System.Runtime.InteropServices.RuntimeEnvironment.GetSystemVersion & "\regasm.exe" 'Reconstructed path to RegAsm.exe for 2.0/3.5
        If System.IO.File.Exists(regAsmPath) Then Return regAsmPath

        regAsmPath = pathBase & "\Framework\" & _
            System.Runtime.InteropServices.RuntimeEnvironment.GetSystemVersion & "\regasm.exe" 'Reconstructed path to RegAsm.exe for 2.0/3.5
        If System.IO.File.Exists(regAsmPath) Then Return regAsmPath

        MsgBox("Zjisten problem s instalaci .NET Framework." & vbNewLine & _
                  "Instalace bude ukoncena", vbCritical)
        Return Nothing
    End Function

End Class
