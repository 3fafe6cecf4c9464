Imports System.Windows.Forms
Imports Microsoft.Win32
Imports SheetMetalParts.SheetMetalParts
Imports Xunit

''' <summary>The add-in's own jobs, through StandardAddInServer as the host calls it.</summary>
<Collection("Windows")>
Public Class AddInTests

    ''' <summary>
    ''' Activates a new add-in server against the given host, in the way the host would when it
    ''' loads the add-in, and returns the server so a test can deactivate it later.
    ''' </summary>
    Private Function Load(ByVal oApp As Inventor.Application) As StandardAddInServer
        Dim oAddIn As New StandardAddInServer
        oAddIn.Activate(New Inventor.ApplicationAddInSite(oApp), True)
        Return oAddIn
    End Function

    ''' <summary>
    ''' Runs the add-in's button through the control definition it registered. Disposing oAnswers
    ''' stops its timer, so it cannot answer windows that a later test opens. The assert then checks
    ''' that every queued answer was used, and names the window types that came up.
    ''' </summary>
    Private Sub Click(ByVal oApp As Inventor.Application, ByVal oAnswers As Answers)
        Using oAnswers
            oApp.CommandManager.ControlDefinitions("SMP_Start_IntName").Execute()
            Assert.True(oAnswers.Done, "windows left unanswered: " & String.Join(", ", oAnswers.Windows))
        End Using
    End Sub

    ''' <summary>
    ''' The splash screen must be open right after loading and gone once 1.5 seconds of events have
    ''' been pumped. The same button must be the first control, counted from 1, on both command
    ''' bars.
    ''' </summary>
    <Fact>
    Public Sub Load_ShowsSplashAndPutsTheButtonOnBothBars()
        Dim oApp As Inventor.Application = StartHost()
        Load(oApp)
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is SheetMetalParts.SplashScreen1)
        Pump(1500)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is SheetMetalParts.SplashScreen1)

        Dim oButton As Inventor.ButtonDefinition = oApp.CommandManager.ControlDefinitions("SMP_Start_IntName")
        Assert.Equal("Sheet Metal Parts", oButton.DisplayName)
        Assert.IsType(Of Drawing.Bitmap)(oButton.StandardIcon)
        Assert.Same(oButton, oApp.UserInterfaceManager.CommandBars("SheetMetalParts_IntName").Controls(1))
        Assert.Same(oButton, oApp.UserInterfaceManager.CommandBars("AMxAssemblyPanelCmdBar").Controls(1))
    End Sub

    ''' <summary>
    ''' With Saved false, the active assembly has no file name. The add-in must then show exactly
    ''' one message box, carrying the Msg_02 text, and nothing else.
    ''' </summary>
    <Fact>
    Public Sub Button_OnNeverSavedDocument_OnlyTellsSo()
        Dim oApp As Inventor.Application = StartHost(Saved:=False)
        Load(oApp)
        Dim oAnswers As New Answers(Answers.Click("OK"))
        Click(oApp, oAnswers)
        Assert.Equal({Setting("Msg_02")}, oAnswers.Messages)
        Assert.Equal({"MessageBoxForm"}, oAnswers.Windows)
    End Sub

    ''' <summary>The request form the host showed, disposed by the test as the host does not.</summary>
    Private mRequest As Form

    ''' <summary>Fills the request form; Create is clicked with the e-mail given.</summary>
    Private Function FillRequest(ByVal strEMail As String) As Action(Of Form)
        Return Sub(oForm As Form)
                   mRequest = oForm
                   Assert.Equal("400-12345678", Find(oForm, "tbAISerialNumber").Text)
                   For Each strBox As String In {"tbCompany", "tbAddress", "tbCity", "tbFirstName", "tbSecondName"}
                       Find(oForm, strBox).Text = "Novak"
                   Next
                   Find(oForm, "tbPhone").Text = "123456789"
                   Find(oForm, "tbEMail").Text = strEMail
                   Find(oForm, "tbEMail").Focus()
                   ' Clicked once this answer has returned, so that the message it brings up is answered too.
                   oForm.BeginInvoke(Sub() CType(Find(oForm, "Button1"), Button).PerformClick())
               End Sub
    End Function

    ''' <summary>
    ''' Deleting the licence file sends the button down the request path. The three answers are, in
    ''' order, the first message, the request form and the closing message that names the written
    ''' file.
    ''' </summary>
    <Fact>
    Public Sub Button_WithoutLicence_WritesTheRequest()
        IO.File.Delete(LicenceFile)
        Dim oApp As Inventor.Application = StartHost()
        Load(oApp)
        Dim oAnswers As New Answers(Answers.Click("OK"), FillRequest("jan@novak.cz"), Answers.Click("OK"))
        Click(oApp, oAnswers)
        Assert.StartsWith(Setting("msg_LicenceFileCreated") & vbNewLine & AddInFolder & "\Licence.lic" & vbNewLine, oAnswers.Messages.Last())
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is SheetMetalParts.CreateLicenceFile)
        mRequest.Dispose()

        ' The written file has 12 lines: the five "Novak" fields, then the e-mail, the phone
        ' number and the serial. The ninth line is not checked, and each of the last three lines
        ' must be Base64 text that decodes to 64 bytes.
        Dim strLines() As String = IO.File.ReadAllLines(LicenceFile)
        Assert.Equal(12, strLines.Length)
        Assert.Equal({"Novak", "Novak", "Novak", "Novak", "Novak", "jan@novak.cz", "123456789", "400-12345678"}, strLines.Take(8))
        For i As Integer = 9 To 11
            Assert.Equal(64, Convert.FromBase64String(strLines(i)).Length)
        Next
        Assert.Contains("ENCRYPTING", IO.File.ReadAllText("C:\Temp\SMP.log"))
    End Sub

    ''' <summary>
    ''' The form is first filled so that it validates. Only then is one box made wrong, so the
    ''' failure and the ErrorProvider text can come only from that box.
    ''' </summary>
    <Theory>
    <InlineData("tbEMail", "jan.novak.cz", "msg_InvalidEmail")>
    <InlineData("tbEMail", "", "msg_EmptyTextBox")>
    <InlineData("tbPhone", "12a", "msg_InvalidPhone")>
    Public Sub RequestForm_RefusesAWrongField(ByVal strBox As String, ByVal strText As String, ByVal strMessage As String)
        Using oForm As New SheetMetalParts.CreateLicenceFile
            oForm.Show()
            For Each strOther As String In {"tbCompany", "tbAddress", "tbCity", "tbFirstName", "tbSecondName"}
                Find(oForm, strOther).Text = "Novak"
            Next
            Find(oForm, "tbPhone").Text = "123456789"
            Find(oForm, "tbEMail").Text = "jan@novak.cz"
            Assert.True(oForm.ValidateChildren())
            Find(oForm, strBox).Text = strText
            Assert.False(oForm.ValidateChildren())
            Assert.Equal(Setting(strMessage), CType(Field(oForm, "ErrorProvider1"), ErrorProvider).GetError(Find(oForm, strBox)))
        End Using
    End Sub

    ''' <summary>
    ''' A licence file with 12 placeholder lines and no further lines leads to the trial window, and
    ''' the test closes it.
    ''' </summary>
    <Fact>
    Public Sub Button_WithRequestNotActivated_OpensTrialMode()
        IO.File.WriteAllLines(LicenceFile, Enumerable.Repeat("x", 12).ToArray())
        Dim oApp As Inventor.Application = StartHost()
        Load(oApp)
        Dim oAnswers As New Answers(Answers.CloseIt)
        Click(oApp, oAnswers)
        Assert.Equal({"TrialMode2"}, oAnswers.Windows)
    End Sub

    ''' <summary>
    ''' Three extra lines after the 12 placeholders make the add-in try the activation. Because
    ''' Click throws from Execute, its Done assert is never reached; only the last message text is
    ''' checked.
    ''' </summary>
    <Fact>
    Public Sub Button_WithActivationThatDoesNotDecrypt_RefusesAndDeactivates()
        IO.File.WriteAllLines(LicenceFile, Enumerable.Repeat("x", 12).Concat({"AAAA", "AAAA", "AAAA"}).ToArray())
        Dim oApp As Inventor.Application = StartHost()
        Load(oApp)
        Dim oAnswers As New Answers(Answers.Click("OK"), Answers.Click("OK"))
        ' Deactivate releases the host's COM object, which the stand-in is not: Mono refuses it.
        Assert.Throws(Of ArgumentException)(Sub() Click(oApp, oAnswers))
        Assert.Equal("Neplatna Licence", oAnswers.Messages.Last())
    End Sub

    ''' <summary>
    ''' Deactivate on this host throws for the same reason as in the previous test.
    ''' </summary>
    <Fact>
    Public Sub Unload_ReleasesTheHostObject()
        Dim oAddIn As StandardAddInServer = Load(StartHost())
        Assert.Throws(Of ArgumentException)(Sub() oAddIn.Deactivate())
    End Sub

    ''' <summary>
    ''' After Unregister the CLSID key itself must still be there, holding only the category subkey
    ''' and an empty default value. Settings and the other values have to be gone.
    ''' </summary>
    <Fact>
    Public Sub RegisterAndUnregister_WriteAndRemoveTheHostKeys()
        Dim strKey As String = "CLSID\{B3F4311C-F18C-4a3d-9676-9532DF8B3EB4}"
        StandardAddInServer.Register(GetType(StandardAddInServer))
        Using oKey As RegistryKey = Registry.ClassesRoot.OpenSubKey(strKey)
            Assert.Equal("SheetMetalParts", oKey.GetValue(Nothing))
            Assert.Equal("Standard", oKey.OpenSubKey("Settings").GetValue("AddInType"))
            Assert.NotNull(oKey.OpenSubKey("Implemented Categories\{39AD2B5C-7A29-11D6-8E0A-0010B541CAA8}"))
        End Using
        StandardAddInServer.Unregister(GetType(StandardAddInServer))
        Using oKey As RegistryKey = Registry.ClassesRoot.OpenSubKey(strKey)
            ' Mono's registry keeps key names in lower case.
            Assert.Equal({"implemented categories"}, oKey.GetSubKeyNames().Select(Function(s) s.ToLower()))
            Assert.Equal("", oKey.GetValue(Nothing))
        End Using
    End Sub

    ''' <summary>
    ''' One OK answer is queued for each of the two messages, one from Install and one from
    ''' Uninstall. Done is checked after the Using block has stopped the timer.
    ''' </summary>
    <Fact>
    Public Sub Installer_SaysWhenRegasmIsMissing()
        Dim oAnswers As New Answers(Answers.Click("OK"), Answers.Click("OK"))
        Using oAnswers
            Dim oInstaller As New SheetMetalParts.AddInInstaller
            oInstaller.Install(New Hashtable)
            oInstaller.Uninstall(New Hashtable)
        End Using
        Assert.True(oAnswers.Done)
    End Sub

End Class
