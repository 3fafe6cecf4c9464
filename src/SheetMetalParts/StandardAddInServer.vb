Option Strict On
Imports System.Runtime.InteropServices
Imports Inventor

Namespace SheetMetalParts

''' <summary>
''' A basic Inventor standard AddIn
''' </summary>
<GuidAttribute("B3F4311C-F18C-4a3d-9676-9532DF8B3EB4"), _
ProgIdAttribute("SheetMetalParts.StandardAddInServer")> _
Public Class StandardAddInServer
    Implements Inventor.ApplicationAddInServer

    ' Inventor application object.
    Private m_inventorApplication As Inventor.Application
    ''' <summary>
    ''' WithEvents wires the OnExecute handler below to whatever definition is assigned here, so the
    ''' handler runs for both command bars the button is placed on.
    ''' </summary>
    Public WithEvents mButtonDefinition_Start As ButtonDefinition
    Public WithEvents mButtonDefinition_SMP As ButtonDefinition


    Private RegRoot As String 'Registry Root
    Public LicenceFile As String  'Cesta k souboru s licenci
    Public AddInMainForm As System.Windows.Forms.Form
    Public Shared LicenceAccept As Boolean = False

    Public Sub New()
        RegRoot = "HKEY_LOCAL_MACHINE\SOFTWARE\PRITENOR\SheetMetalParts"
    End Sub


    ''' <summary>
    ''' Inventor calls this when it loads the add-in; firstTime is not read, so the button and bar
    ''' are created on every load.
    ''' </summary>
    Public Sub Activate(ByVal addInSiteObject As Inventor.ApplicationAddInSite, ByVal firstTime As Boolean) Implements Inventor.ApplicationAddInServer.Activate

        ' In this method should initialize AddIn and load it into Inventor.
        ' This method is like a constructor of the class. Inventor calls this 
        ' method when starting. All important initialization should be done here.

        Dim oSplash As New SplashScreen1
        ' Shown without waiting; the splash closes itself on its own one-second timer while
        ' loading continues.
        oSplash.Show()

        ' The button definition takes COM picture objects, not .NET icons, so the resource is
        ' converted once and used for both icon sizes.
        Dim oIcons As Object = Microsoft.VisualBasic.Compatibility.VB6.Support.IconToIPicture(My.Resources.Icons)

        m_inventorApplication = addInSiteObject.Application

        ' Must be set before the button can open Form1, because that form works through this
        ' shared application object.
        Form1.ThisApplication = m_inventorApplication 'Icadek Nastripovaci Program

        'Button ------------------------------------------------------

        Try
            ' If any call in this block throws, the rest is skipped and the error is swallowed, so
            ' the add-in still loads, possibly without its bar; a definition left by an earlier load
            ' is taken up again below, so its button still runs OnExecute.
            mButtonDefinition_Start = m_inventorApplication.CommandManager.ControlDefinitions.AddButtonDefinition( _
              "Sheet Metal Parts", "SMP_Start_IntName", CommandTypesEnum.kShapeEditCmdType, , My.Settings.Msg_13, My.Settings.Msg_13, oIcons, oIcons, ButtonDisplayEnum.kDisplayTextInLearningMode)


            Dim oCommandBar As CommandBar
            oCommandBar = m_inventorApplication.UserInterfaceManager.CommandBars.Add("SheetMetalParts", "SheetMetalParts_IntName", CommandBarTypeEnum.kRegularCmdBar)
            oCommandBar.Controls.AddButton(mButtonDefinition_Start, 0)

            ' The same definition is added to a second, existing bar at position 0, so both
            ' buttons raise one OnExecute event.
            m_inventorApplication.UserInterfaceManager.CommandBars("AMxAssemblyPanelCmdBar").Controls.AddButton(mButtonDefinition_Start, 0)

        Catch
            mButtonDefinition_Start = CType(m_inventorApplication.CommandManager.ControlDefinitions.Item("SMP_Start_IntName"), ButtonDefinition)
            Dim oCommBar = m_inventorApplication.UserInterfaceManager.CommandBars("SheetMetalParts_IntName")
        End Try

    End Sub

    ''' <summary>
    ''' After this, m_inventorApplication is Nothing, so any later use of it in this class fails.
    ''' </summary>
    Public Sub Deactivate() Implements Inventor.ApplicationAddInServer.Deactivate

        ' This method is called by Inventor when the AddIn is unloaded. Releasing the button
        ' definition unhooks its OnExecute handler.
        mButtonDefinition_Start = Nothing
        System.Runtime.InteropServices.Marshal.ReleaseComObject(m_inventorApplication)
        m_inventorApplication = Nothing

        ' The AddIn is being unloaded, so run the .NET garbage GC.Collector to remove
        ' any unused reference.
        GC.WaitForPendingFinalizers()
        GC.Collect()
    End Sub

    ''' <summary>
    ''' No API is exposed to other programs.
    ''' </summary>
    Public ReadOnly Property Automation() As Object Implements Inventor.ApplicationAddInServer.Automation
        Get
            ' This property is provided to allow the AddIn to expose an API 
            ' of its own to other programs. Typically, this  would be done by
            ' implementing the AddIn's API interface in a class and returning 
            ' that class object through this property.

            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Left empty; commands run through the button definition's OnExecute instead.
    ''' </summary>
    Public Sub ExecuteCommand(ByVal commandID As Integer) Implements Inventor.ApplicationAddInServer.ExecuteCommand

        ' Note:this method is now obsolete, you should use the 
        ' ControlDefinition functionality for implementing commands.

    End Sub

    ''' <summary>
    ''' Run by regasm on registration; writes the host's load settings under
    ''' HKEY_CLASSES_ROOT\CLSID\{guid}.
    ''' </summary>
    <ComRegisterFunction()> _
    Public Shared Sub Register(ByVal t As Type)

        Dim addinCLSID As String

        Dim clsidKey As Microsoft.Win32.RegistryKey = Nothing
        Dim addinKey As Microsoft.Win32.RegistryKey = Nothing
        Dim implementedCategoriesKey As Microsoft.Win32.RegistryKey = Nothing
        Dim settingsKey As Microsoft.Win32.RegistryKey = Nothing


        Try
            addinCLSID = AddInGuid(t)

            'User key
            clsidKey = Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("CLSID\" + addinCLSID)
            ' The default value of the CLSID key is the display name.
            clsidKey.SetValue(Nothing, "SheetMetalParts")

            'Add your addin to the "Implemented Categories" group. This allows  
            'Inventor to load it on startup.
            implementedCategoriesKey = clsidKey.CreateSubKey("Implemented Categories" + "\" + _
               "{39AD2B5C-7A29-11D6-8E0A-0010B541CAA8}")
            ' Only the key's existence matters, so it is closed straight away with no values.
            implementedCategoriesKey.Close()

            'Set a value that will tell the addin the name of the Application.
            settingsKey = clsidKey.CreateSubKey("Settings")


            'Set the add-in type to "Standard".
            settingsKey.SetValue("AddInType", "Standard")
            'Set the add-in to load automatically when Inventor starts.
            settingsKey.SetValue("LoadOnStartUp", "1")
            settingsKey.SetValue("SupportedSoftwareVersionEqualTo", "15..")
            ' An Integer here is stored as a DWORD value, unlike the string values above.
            settingsKey.SetValue("Version", 0)

            ' Closed before the variable is reused for the Description key, because Finally closes
            ' only the last key held in settingsKey.
            settingsKey.Close()
            settingsKey = clsidKey.CreateSubKey("Description")
            settingsKey.SetValue(Nothing, "SheetMetalParts")

        Catch ex As Exception
            ' A failure raises an assert dialog and is rethrown, so regasm reports it.
            Trace.Assert(False)
            Throw
        Finally
            If settingsKey IsNot Nothing Then settingsKey.Close()
            If clsidKey IsNot Nothing Then clsidKey.Close()
            If addinKey IsNot Nothing Then addinKey.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Clears the default value and deletes the subkeys, but leaves the CLSID key itself; the first
    ''' missing subkey throws, is swallowed, and skips the deletions after it.
    ''' </summary>
    <ComUnregisterFunction()> _
    Public Shared Sub Unregister(ByVal t As Type)


        Dim addinCLSID As String

        Dim clsidKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.ClassesRoot
        Dim addinKey As Microsoft.Win32.RegistryKey = Nothing

        Try

            clsidKey = Microsoft.Win32.Registry.ClassesRoot
            addinCLSID = AddInGuid(t)
            addinKey = clsidKey.OpenSubKey("CLSID\" + addinCLSID, True)
            addinKey.SetValue(Nothing, "")


            addinKey.DeleteSubKeyTree("Implemented Categories" + "\" + _
            "{39AD2B5C-7A29-11D6-8E0A-0010B541CAA8}")


            addinKey.DeleteSubKeyTree("Settings")
            addinKey.DeleteSubKeyTree("Description")

        Catch
        Finally
            If addinKey IsNot Nothing Then addinKey.Close()
            If clsidKey IsNot Nothing Then clsidKey.Close()
        End Try
    End Sub

    'Helper function that generates an addin GUID from the Type object
    Public Shared ReadOnly Property AddInGuid(ByVal t As Type) As String
        Get
            Dim s As String = ""

            ' With no GuidAttribute the indexing throws; Finally still sets "", but the exception
            ' reaches the caller.
            Try
                Dim adGuid() As Object = t.GetCustomAttributes(GetType(GuidAttribute), False)
                Dim aGuid As GuidAttribute = CType(adGuid(0), GuidAttribute)
                s = "{" + aGuid.Value.ToString + "}"
            Finally
                AddInGuid = s
            End Try
        End Get
    End Property

    Private Sub mButtonDefinition_Start_OnExecute(ByVal Context As Inventor.NameValueMap) Handles mButtonDefinition_Start.OnExecute

        ' A document that has never been saved has a counter of 0, and the tool is not opened for
        ' it.
        If m_inventorApplication.ActiveDocument.FileSaveCounter = 0 Then ' = ukazatel ulozeni dilu
            MsgBox(My.Settings.Msg_02)
            Exit Sub
        End If

        Dim AddinPath As String = My.Application.Info.DirectoryPath
        ' The licence is looked up next to the add-in assembly.
        LicenceFile = AddinPath & "\Licence.lic"

        'Licencni manager

        If My.Computer.FileSystem.FileExists(LicenceFile) = False Then
            'Licence File not exists - create a new one
            MsgBox(My.Settings.msg_LicenceFileNotFound & vbNewLine & My.Settings.msg_CreateLicenceFile)
            Dim LicenceCreator As New CreateLicenceFile
            Dim ret_code As System.Windows.Forms.DialogResult = LicenceCreator.ShowDialog()
            ' Only No repeats the check; any other result ends here, so after a licence is created
            ' the button must be pressed again.
            If ret_code = Windows.Forms.DialogResult.No Then
                'uzivatel treba nechce nebo ma nastavenou chybnou cestu. Zkusime to zopakovat
                Me.mButtonDefinition_Start_OnExecute(Context)
            End If
        Else
            'Ctu licence soubor
            Dim LicenceReader As New LicenceReader(LicenceFile)
            Select Case LicenceReader.LicenceStatus
                Case LicenceReader.LicenceStatusEnum.Full
                    AddInMainForm = New Form1
                    ' Modal, so the host's window is blocked until the tool closes.
                    AddInMainForm.ShowDialog() 'Vyvolal jsem aplikaci pro nastrihovani plechu

                Case LicenceReader.LicenceStatusEnum.Trial
                    AddInMainForm = New TrialMode2
                    AddInMainForm.ShowDialog()
                Case LicenceReader.LicenceStatusEnum.None
                    MsgBox("Neplatna Licence")
                    Me.Deactivate()
                    Exit Sub
            End Select
        End If 'Licence.lic existence

    End Sub


End Class
End Namespace
