''' <summary>
''' The About window: picture, title, version, copyright and description of the add-in.
''' </summary>
Public NotInheritable Class AboutBox1

    ''' <summary>
    ''' The texts come from the assembly's information; with no title set the assembly name stands in.
    ''' </summary>
    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ApplicationTitle As String
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = My.Settings.About & " " & ApplicationTitle
        Me.LabelProductName.Text = ApplicationTitle
        Me.LabelVersion.Text = System.String.Format("Verze {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
