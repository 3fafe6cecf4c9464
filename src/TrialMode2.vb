''' <summary>
''' Shown when the licence request has not been activated yet. It unlocks nothing: it only says
''' where the request file is and where to send it.
''' </summary>
Public Class TrialMode2

    Private Sub TrialMode2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Licence zatim neni aktivovana, nastroj bude dostupny az po aktivaci." & vbNewLine & vbNewLine & _
                      My.Settings.LicenceFile & ":" & vbNewLine & _
                      My.Application.Info.DirectoryPath & "\Licence.lic" & vbNewLine & _
                      My.Settings.msg_LicenceSend1 & vbNewLine & vbNewLine & _
                      My.Settings.msg_LicenceSend2
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
