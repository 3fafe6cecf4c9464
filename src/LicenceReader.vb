Imports System.IO
Imports System.Text
Imports System.Convert
Imports System.Management
Imports System.Xml
Imports System.Security.Cryptography
Imports System.Net.Mail

Public Class LicenceReader
    Private RequestCode As String
    Private ActivationCode As String
    Private strActivationCodeAsmName As String
    Private strActivationCodeAISerial As String
    Private strActivationCodeHDSerial As String
    ''' <summary>
    ''' Set True only when the status becomes Full; every other path leaves it False.
    ''' </summary>
    Private LicenceOK As Boolean
    Private LicStat As LicenceStatusEnum

    Public Enum LicenceStatusEnum
        Full = 1
        Trial = 2
        None = 3
    End Enum
    ''' <summary>
    ''' Reads a licence file and sets the status: Full when all three decrypted codes match this
    ''' machine and assembly, None on a mismatch or any exception, and Trial when any of the three
    ''' code lines is empty.
    ''' </summary>
    Public Sub New(ByVal LicenceFile As String)

        Dim LicenceText As StreamReader
        LicenceText = New StreamReader(LicenceFile)
        Try
            LicenceText.ReadLine()
            LicenceText.ReadLine()
            LicenceText.ReadLine()
            LicenceText.ReadLine()
            LicenceText.ReadLine()
            LicenceText.ReadLine()
            LicenceText.ReadLine()
            LicenceText.ReadLine()
            LicenceText.ReadLine()
            LicenceText.ReadLine()
            LicenceText.ReadLine()
            LicenceText.ReadLine()
            Me.strActivationCodeAsmName = LicenceText.ReadLine
            Me.strActivationCodeAISerial = LicenceText.ReadLine
            Me.strActivationCodeHDSerial = LicenceText.ReadLine

            Dim strAsmName As String = My.Application.Info.AssemblyName
            Dim strActCodeAISerial As String
            Dim strActCodeAsmName As String
            Dim strActCodeHDSerial As String
            Dim strHDSerial As String = GetHDSerialNumber()
            Dim strAISerial As String = GetInventorSerialNumber()

            ' ReadLine yields Nothing past the end of the file, which VB's <> treats as equal to
            ' "", so a file with only 13 lines ends as Trial at the second check.
            If strActivationCodeAsmName <> "" Then
                strActCodeAsmName = Me.DecryptRSA(strActivationCodeAsmName)
                If strActivationCodeAISerial <> "" Then
                    strActCodeAISerial = Me.DecryptRSA(strActivationCodeAISerial)
                    If strActivationCodeHDSerial <> "" Then
                        strActCodeHDSerial = Me.DecryptRSA(strActivationCodeHDSerial)
                        ' And does not short-circuit, so all three comparisons run, and every one
                        ' of them must hold for Full.
                        If strAISerial = strActCodeAISerial And strHDSerial = strActCodeHDSerial And strActCodeAsmName = strAsmName Then
                            LicenceOK = True
                            LicStat = LicenceStatusEnum.Full
                        Else
                            LicenceOK = False
                            LicStat = LicenceStatusEnum.None
                        End If
                    Else
                        LicenceOK = False
                        LicStat = LicenceStatusEnum.Trial
                    End If
                Else
                    LicenceOK = False
                    LicStat = LicenceStatusEnum.Trial
                End If
            Else

                LicenceOK = False
                LicStat = LicenceStatusEnum.Trial
            End If
        Catch
            MsgBox("Licencni soubor nebyl nalezen, nebo je poskozen")
            LicStat = LicenceStatusEnum.None
        End Try
    End Sub
    Public ReadOnly Property CorrectLicence() As Boolean
        Get
            CorrectLicence = LicenceOK
        End Get
    End Property
    Public ReadOnly Property LicenceStatus() As LicenceStatusEnum
        Get
            LicenceStatus = LicStat
        End Get
    End Property


    ''' <summary>
    ''' Loads a full key pair, private parts included, into the given provider; decryption needs the
    ''' private exponent D and the CRT values.
    ''' </summary>
    Private Sub LoadRSAKey_Decrypt(ByVal rsa As RSACryptoServiceProvider)
        Dim xmlDoc As New XmlDocument()
        xmlDoc.LoadXml("<RSAKeyValue><Modulus>RSA_MODULUS_PLACEHOLDER</Modulus><Exponent>AQAB</Exponent><P>RSA_P_PLACEHOLDER</P><Q>RSA_Q_PLACEHOLDER</Q><DP>RSA_DP_PLACEHOLDER</DP><DQ>RSA_DQ_PLACEHOLDER</DQ><InverseQ>RSA_INVERSEQ_PLACEHOLDER</InverseQ><D>RSA_D_PLACEHOLDER</D></RSAKeyValue>")
        rsa.FromXmlString(xmlDoc.InnerXml)
    End Sub
    ''' <summary>
    ''' Decodes Base64, decrypts with PKCS#1 v1.5 padding (fOAEP False), and reads the bytes as
    ''' UTF-16 little-endian, so the issuing side must have encrypted text in that encoding.
    ''' </summary>
    Private Function DecryptRSA(ByVal txt As String) As String
        Dim objRSA As New RSACryptoServiceProvider
        LoadRSAKey_Decrypt(objRSA)
        Dim encryptedTxt() As Byte = System.Convert.FromBase64String(txt)
        Dim decryptedTxt() As Byte = objRSA.Decrypt(encryptedTxt, False)
        Dim myEncoding As New System.Text.UnicodeEncoding
        Return myEncoding.GetString(decryptedTxt)
    End Function
End Class
