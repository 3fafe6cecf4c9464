' Collects a customer's contact details on a form, checks each field as focus leaves it, and on
' the button click appends those details and RSA-encrypted machine identifiers to a licence file
' in the application folder. The Load handler fills HDSerial, AISerial, AsmName and the file path,
' and Button1_Click later reads them, so the form must have loaded before the button does anything
' useful. Each identifier passes through EncryptRSA, which builds a fresh provider, loads the
' embedded public key through LoadRSAKey_Encrypt and returns Base64 text. Progress goes to a debug
' log that EvtLog creates on first use.
#Region " Imports "

Imports System
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Text
Imports System.Xml
Imports System.IO

#End Region ' Imports

Public Class CreateLicenceFile

    ''' <summary>
    ''' Filled in the Load handler and encrypted in Button1_Click; only AISerial is also shown in
    ''' plain form, in tbAISerialNumber.
    ''' </summary>
    Private HDSerial As String
    Private AISerial As String
    Private AsmName As String

    Private mEvtLog As InventorLog

    ''' <summary>
    ''' The log is created on first access and then reused, so every later write in this form goes
    ''' to the same instance and file.
    ''' </summary>
    Private ReadOnly Property EvtLog() As InventorLog
        Get
            If mEvtLog Is Nothing Then
                mEvtLog = New InventorLog("C:\Temp\SMP.log", InventorLog.LoggingLevel.Debug, Nothing)
            End If
            Return mEvtLog
        End Get
    End Property

    Private LicenceFile As String

    Private Sub CreateLicenceFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The licence file sits in the application's own folder, beside the executable.
        LicenceFile = My.Application.Info.DirectoryPath & "\Licence.lic"
        If LicenceFile Is Nothing Then
            MsgBox(My.Settings.msg_LicenceFileNotFound)
        End If

        AISerial = Support.GetInventorSerialNumber()
        HDSerial = Support.GetHDSerialNumber()
        AsmName = My.Application.Info.AssemblyName

        tbAISerialNumber.Text = AISerial

        Try
            Dim s As String = HDSerial
        Catch ex As Exception
            HDSerial = "NoHardDisk"
        End Try
    End Sub

    ''' <summary>
    ''' When the box has any text, including only spaces, this clears the error icon and lets focus
    ''' move on. When the box is empty, it shows msg_EmptyTextBox and sets Cancel so focus stays in
    ''' the box. The Boolean result lets a caller run a stricter check only after this one passes.
    ''' </summary>
    Private Function TextBoxIsNotEmpty(ByVal oTextBox As TextBox, ByVal e As CancelEventArgs) As Boolean
        If Not (oTextBox.Text = "") Then
            ErrorProvider1.SetError(oTextBox, Nothing)
            e.Cancel = False
            Return True
        Else
            ErrorProvider1.SetError(oTextBox, My.Settings.msg_EmptyTextBox)
            e.Cancel = True
            Return False
        End If
    End Function

    ''' <summary>
    ''' Checks only that "@" and "." both appear somewhere, in any order: "a.b@c" passes and
    ''' "user@host" fails.
    ''' </summary>
    Private Function ValidEMail(ByVal oTextBox As TextBox, ByVal e As CancelEventArgs) As Boolean
        If oTextBox.Text.Contains("@") And oTextBox.Text.Contains(".") Then
            ErrorProvider1.SetError(oTextBox, Nothing)
            e.Cancel = False
            Return True
        Else
            ErrorProvider1.SetError(oTextBox, My.Settings.msg_InvalidEmail)
            e.Cancel = True
            Return False
        End If
    End Function

    ''' <summary>
    ''' Accepts only text that CLng can convert: "12345" passes, while "12ab", or a number beyond
    ''' the range of Long, throws and is marked invalid.
    ''' </summary>
    Private Function ValidPhoneNumber(ByVal oTextBox As TextBox, ByVal e As CancelEventArgs) As Boolean
        Dim i As Long
        Try
            i = CLng(oTextBox.Text)
            ErrorProvider1.SetError(oTextBox, Nothing)
            e.Cancel = False
            Return True
        Catch ex As Exception
            ErrorProvider1.SetError(oTextBox, My.Settings.msg_InvalidPhone)
            e.Cancel = True
            Return False
        End Try
    End Function

    Private Sub tbAddress_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbAddress.Validating
        TextBoxIsNotEmpty(sender, e)
    End Sub

    Private Sub tbCity_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbCity.Validating
        TextBoxIsNotEmpty(sender, e)
    End Sub

    Private Sub tbCompany_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbCompany.Validating
        TextBoxIsNotEmpty(sender, e)
    End Sub

    Private Sub tbEMail_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbEMail.Validating
        ' An empty box gets the empty-field message, because ValidEMail runs only once the text is
        ' non-empty.
        If TextBoxIsNotEmpty(sender, e) Then ValidEMail(sender, e)
    End Sub

    Private Sub tbFirstName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbFirstName.Validating
        TextBoxIsNotEmpty(sender, e)
    End Sub

    Private Sub tbPhone_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbPhone.Validating
        ' As with e-mail, the numeric check runs only on non-empty text.
        If TextBoxIsNotEmpty(sender, e) Then ValidPhoneNumber(sender, e)
    End Sub

    Private Sub tbSecondName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbSecondName.Validating
        TextBoxIsNotEmpty(sender, e)
    End Sub

    ''' <summary>
    ''' Each write appends, so running this against an existing file adds another block of twelve
    ''' lines after the first. The order is fixed: seven contact fields, the serial from the text
    ''' box, the current date and time in the machine's format, then the encrypted assembly name,
    ''' serial and disk identifier.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Cursor = Cursors.WaitCursor

        EvtLog.WriteLine("START", InventorLog.LoggingLevel.Debug, True, False, True)

        EvtLog.WriteLine("ENCRYPTING", InventorLog.LoggingLevel.Debug, True, False, True)
        Dim enAsmName As String = EncryptRSA(AsmName)
        Dim enAISerial As String = EncryptRSA(AISerial)
        Dim enHDSerial As String = EncryptRSA(HDSerial)

        EvtLog.WriteLine("WRITE DATA TO FILE", InventorLog.LoggingLevel.Debug, True, False, True)
        My.Computer.FileSystem.WriteAllText(LicenceFile, tbCompany.Text & vbNewLine, True)
        My.Computer.FileSystem.WriteAllText(LicenceFile, tbAddress.Text & vbNewLine, True)
        My.Computer.FileSystem.WriteAllText(LicenceFile, tbCity.Text & vbNewLine, True)
        My.Computer.FileSystem.WriteAllText(LicenceFile, tbFirstName.Text & vbNewLine, True)
        My.Computer.FileSystem.WriteAllText(LicenceFile, tbSecondName.Text & vbNewLine, True)
        My.Computer.FileSystem.WriteAllText(LicenceFile, tbEMail.Text & vbNewLine, True)
        My.Computer.FileSystem.WriteAllText(LicenceFile, tbPhone.Text & vbNewLine, True)
        My.Computer.FileSystem.WriteAllText(LicenceFile, tbAISerialNumber.Text & vbNewLine, True)
        My.Computer.FileSystem.WriteAllText(LicenceFile, Now & vbNewLine, True)
        My.Computer.FileSystem.WriteAllText(LicenceFile, enAsmName & vbNewLine, True)
        My.Computer.FileSystem.WriteAllText(LicenceFile, enAISerial & vbNewLine, True)
        My.Computer.FileSystem.WriteAllText(LicenceFile, enHDSerial & vbNewLine, True)

        EvtLog.WriteLine("END", InventorLog.LoggingLevel.Debug, True, False, True)

        ' Opens the add-in folder so the user can find the file to send. Where the folder cannot be
        ' opened, the message below still says where the file is.
        Try
            System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath)
        Catch ex As System.ComponentModel.Win32Exception
        End Try
        MsgBox(My.Settings.msg_LicenceFileCreated & vbNewLine & _
               LicenceFile & vbNewLine & _
               My.Settings.msg_LicenceSend1 & vbNewLine & vbNewLine & _
               My.Settings.msg_LicenceSend2)
        Close()
    End Sub

    ''' <summary>
    ''' Only a modulus and an exponent are loaded, which is the public half of a key pair, so the
    ''' provider can encrypt with it but not decrypt.
    ''' </summary>
    Private Sub LoadRSAKey_Encrypt(ByVal rsa As System.Security.Cryptography.RSACryptoServiceProvider)
        Dim xmdDoc As XmlDocument = New XmlDocument
        xmdDoc.LoadXml("<RSAKeyValue><Modulus>wBTakJOKhIJPSUhQdhUh7av6FkZ0HihATX/Bk3dHR71nuVsDQdHHBWpXPLeRmJm9gIKGfQXKFm7MwxR6HMKgoQ==</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>")
        rsa.FromXmlString(xmdDoc.InnerXml)
    End Sub

    ''' <summary>
    ''' Each call builds its own provider holding the embedded key. The text becomes UTF-16 bytes,
    ''' so "AB" gives four bytes. These are encrypted with PKCS#1 v1.5 padding, because OAEP is off,
    ''' and then Base64-encoded. That padding is random, so the same input gives different text on
    ''' each call. Every step logs and swallows its own exception. If a step fails, the initial
    ''' empty retVal is returned, and the matching line in the file is blank.
    ''' </summary>
    Private Function EncryptRSA(ByVal txt As String) As String

        EvtLog.WriteLine("START", InventorLog.LoggingLevel.Debug, True, False, True)

        EvtLog.WriteLine("EncryptRSA(" & txt & ")", InventorLog.LoggingLevel.Debug, True, False, True)

        Dim message As Byte()
        Dim encryptedMessage As Byte()
        Dim retVal As String = ""

        Dim cspRSA As New RSACryptoServiceProvider()

        EvtLog.WriteLine("Instance cspRSA vytvorena.", InventorLog.LoggingLevel.Debug, True, False, True)

        LoadRSAKey_Encrypt(cspRSA)

        EvtLog.WriteLine("LoadRSAKey_Encrypt - Nacteno", InventorLog.LoggingLevel.Debug, True, False, True)

        Try
            message = ASCIIEncoding.Unicode.GetBytes(txt)
        Catch ex As Exception
            EvtLog.WriteLine(ex.ToString, InventorLog.LoggingLevel.Debug, True, False, True)
        End Try

        Try
            encryptedMessage = cspRSA.Encrypt(message, False)
        Catch ex As Exception
            EvtLog.WriteLine(ex.ToString, InventorLog.LoggingLevel.Debug, True, False, True)
        End Try

        Try
            retVal = Convert.ToBase64String(encryptedMessage)
        Catch ex As Exception
            EvtLog.WriteLine(ex.ToString, InventorLog.LoggingLevel.Debug, True, False, True)
        End Try

        EvtLog.WriteLine("Navratova hodnota: " & retVal, InventorLog.LoggingLevel.Debug, True, False, True)

        Return retVal
    End Function

    ''' <summary>
    ''' InitializeComponent builds the designer controls before any handler, such as Load, can touch
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
