' Converts the text typed into the form's numeric boxes into Double fields of Form1, each time a
' box loses focus. Every handler reads the box's text through the late-bound sender and assigns
' the result to a field. Lengths are divided by 10. Angles are multiplied by π/180, so the field
' holds radians. Several boxes on different tabs write the same field, so whichever lost focus
' last with valid text decides the value that other Form1 code reads. A parse failure shows the
' Msg_03 settings text and leaves the field at its previous value.
Imports Inventor

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Written only by TextBox54, as the entered number divided by 10. It stays 0 until that box
    ''' has lost focus once with valid text.
    ''' </summary>
    Public MSparaX As Double




    ''' <summary>
    ''' Shared target of TextBox35, TextBox36 and TextBox47, each of which stores its number divided
    ''' by 10.
    ''' </summary>
    Public S_Z As Double
    ''' <summary>
    ''' Shared target of TextBox34, TextBox37 and TextBox55, each of which stores its number divided
    ''' by 10.
    ''' </summary>
    Public S_Y As Double
    ''' <summary>
    ''' Written only by TextBox67, while SB below is written only by TextBox60. Both hold the typed
    ''' value divided by 10.
    ''' </summary>
    Public SA As Double
    Public SB As Double
    ''' <summary>
    ''' Both angles are held in radians. TextBox32, TextBox39 and TextBox49 feed SUhelTrubkyX, while
    ''' TextBox30, TextBox41 and TextBox48 feed SUhelTrubkyZ.
    ''' </summary>
    Public SUhelTrubkyX As Double
    Public SUhelTrubkyZ As Double

    '3rd menu

    Private Sub TextBox32_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox32.LostFocus
        '###Potrubky uhel(radians)
        Try

            ' Dividing sender.Text converts the string to Double under the current culture before
            ' the arithmetic, so "45" gives 45/180*π ≈ 0.7854. Empty or non-numeric text throws
            ' and lands in the Catch.
            SUhelTrubkyX = CDbl(sender.Text / 180 * Math.PI)
        Catch
            ' After the message closes, the field still holds its earlier value, so later code
            ' keeps using the last valid entry.
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox30_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox30.LostFocus
        '###Potrubky uhel(radians)
        Try

            ' Same degree-to-radian conversion as TextBox32, but into the Z angle. "90" stores π/2
            ' ≈ 1.5708.
            SUhelTrubkyZ = CDbl(sender.Text / 180 * Math.PI)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    '4rd menu

    Private Sub TextBox34_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.LostFocus
        '###Potrubky Delka Y (mm)
        Try

            ' Typing "250" stores 25. Calling .Text on sender, declared As Object, relies on late
            ' binding and so compiles only with Option Strict Off.
            S_Y = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    '5rd menu

    Private Sub TextBox35_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox35.LostFocus
        '###Potrubky Delka Z (mm)
        Try

            S_Z = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox38_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox38.LostFocus
        '### Otvor Prumer(cm)
        Try

            ' Both MD1 and MD2 receive the same value, so this box always sets the pair together.
            ' For example, "80" makes each 8.
            MD2 = CDbl(sender.Text / 10)
            MD1 = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox36_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox36.LostFocus
        '###Potrubky Delka Z (mm)
        Try
            ' One of three writers of S_Z, together with TextBox35 and TextBox47.
            S_Z = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox46_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox46.LostFocus
        '### Profil Sila(cm)
        Try
            ' ML is also written by TextBox58 and TextBox69 with the same divide-by-10 rule.
            ML = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox19_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox19.LostFocus
        '### Otvor Sila(cm)
        Try
            ' MSpara is shared with TextBox53.
            MSpara = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox45_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox45.LostFocus
        '### Profil Delka (cm)
        Try
            ' SL is shared with TextBox40 and TextBox61.
            SL = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox37_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox37.LostFocus
        '###Potrubky Delka Y (mm)
        Try
            S_Y = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox42_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox42.LostFocus
        '### Profil prumer(cm)
        Try
            ' SD is shared with TextBox52, so either box overrides the other.
            SD = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox43_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox43.LostFocus
        '### Potrubky - spara (mm)
        Try
            ' SSpara is shared with TextBox50.
            SSpara = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox41_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox41.LostFocus
        '###Potrubky uhel Z (Degres)
        Try
            SUhelTrubkyZ = CDbl(sender.Text / 180 * Math.PI)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox39_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox39.LostFocus
        '###Potrubky uhel(X) (radians)
        Try
            SUhelTrubkyX = CDbl(sender.Text / 180 * Math.PI)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox44_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox44.LostFocus
        '###Potrubky uhel(Y) (radians)
        Try
            ' SUhelSpary is a separate angle from the X and Z pipe angles. It is written in
            ' radians here and by TextBox51.
            SUhelSpary = CDbl(sender.Text / 180 * Math.PI)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox48_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox48.LostFocus
        '###Potrubky uhel Y(radians)
        Try
            ' Writes SUhelTrubkyZ, the same field as TextBox30 and TextBox41, converting degrees
            ' to radians.
            SUhelTrubkyZ = CDbl(sender.Text / 180 * Math.PI)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox47_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox47.LostFocus
        '###Potrubky Delka Z (mm)
        Try
            S_Z = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub


    Private Sub TextBox58_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox58.LostFocus
        '### Profil Sila(cm)
        Try
            ML = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox53_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox53.LostFocus
        '### Otvor Sila vzd.(cm)
        Try
            MSpara = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox54_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox54.LostFocus
        '### Otvor Hloubka
        Try
            ' Sole writer of MSparaX.
            MSparaX = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox40_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox40.LostFocus
        '### Profil Delka (cm)
        Try
            SL = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox56_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox56.LostFocus
        '### Otvor Prumer(cm)
        Try
            ' MB is shared with TextBox70.
            MB = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox57_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox57.LostFocus

        Try
            ' MA is shared with TextBox71, with the same divide-by-10 rule.
            MA = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub


    Private Sub TextBox55_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox55.LostFocus
        ' Potrubky délka
        Try
            ' Third writer of S_Y. A value typed here replaces one entered on the earlier tabs.
            S_Y = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox52_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox52.LostFocus
        ' průměr potrubí
        Try
            SD = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox50_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox50.LostFocus
        'potrubky - spara
        Try
            SSpara = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox49_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox49.LostFocus
        '###Potrubky uhel(X) (radians)
        Try
            ' Third writer of SUhelTrubkyX, after TextBox32 and TextBox39.
            SUhelTrubkyX = CDbl(sender.Text / 180 * Math.PI)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox51_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox51.LostFocus
        '###Potrubky uhel(Y) (radians)
        Try
            SUhelSpary = CDbl(sender.Text / 180 * Math.PI)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox71_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox71.LostFocus
        ' průměr otvoru - MA
        Try
            MA = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox70_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox70.LostFocus
        ' průměr otvoru - MB
        Try
            MB = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox69_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox69.LostFocus

        Try
            ML = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox67_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox67.LostFocus
        ' průměr otvoru 
        Try
            ' SA has no other writer in this class file. Entering "120" stores 12.
            SA = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox60_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox60.LostFocus
        ' průměr otvoru 
        Try
            ' SB has no other writer in this class file. It uses the same divide-by-10 rule as SA.
            SB = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox61_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox61.LostFocus
        ' délka plechu
        Try
            ' Last of the three SL writers.
            SL = CDbl(sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

End Class
