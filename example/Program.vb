' Example host: plays the part of the CAD host, which is not here, with the host stand-in in
' stubs/Inventor. It starts the host, opens the assembly named on the command line (or creates and
' saves it there, as a user would before using the tool), loads the add-in, clicks its button and
' ends when the add-in's windows close.
Imports System.Windows.Forms

Module Program

    ''' <summary>The example host's own serial number, as an installed host keeps one.</summary>
    Private Const HostSerialNumber As String = "400-12345678"

    ''' <summary>
    ''' The real host is a native program, so the add-in runs with no managed entry program and
    ''' My.Application.Info describes the add-in itself. The host's part runs in a domain of its own,
    ''' which has no entry assembly either.
    ''' </summary>
    Sub Main(ByVal args() As String)
        Dim oDomain As AppDomain = AppDomain.CreateDomain("Host")
        oDomain.SetData("args", args)
        oDomain.DoCallBack(AddressOf RunHost)
    End Sub

    Private Sub RunHost()
        Dim args() As String = CType(AppDomain.CurrentDomain.GetData("args"), String())
        Dim oApplication As New Inventor.Application(HostSerialNumber)
        Dim strAssembly As String = IO.Path.GetFullPath(If(args.Length > 0, args(0), "Duct.iam"))
        If IO.File.Exists(strAssembly) Then
            oApplication.Documents.Open(strAssembly)
        Else
            oApplication.Documents.Add(Inventor.DocumentTypeEnum.kAssemblyDocumentObject).SaveAs(strAssembly, False)
        End If

        Dim oAddIn As New SheetMetalParts.SheetMetalParts.StandardAddInServer
        oAddIn.Activate(New Inventor.ApplicationAddInSite(oApplication), True)
        oApplication.CommandManager.ControlDefinitions("SMP_Start_IntName").Execute()

        Do While Application.OpenForms.Count > 0
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

End Module
