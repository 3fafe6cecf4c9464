''' <summary>
''' Shows the EULA resource in TextBox1 and stores the user's answer in the add-in server's shared
''' LicenceAccept flag: Button1 sets it True, Button2 sets it False, and both then close the form.
''' </summary>
Public Class Licence

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Global.SheetMetalParts.SheetMetalParts.StandardAddInServer.LicenceAccept = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Global.SheetMetalParts.SheetMetalParts.StandardAddInServer.LicenceAccept = False
        Me.Close()
    End Sub

    Private Sub Licence_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Resources.EULA
    End Sub

    ''' <summary>
    ''' Opens TrialMode2 modelessly before closing, so LicenceAccept is left unchanged on this path.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim T As TrialMode2
        T = New TrialMode2
        T.Show()
        Me.Close()
    End Sub
End Class
