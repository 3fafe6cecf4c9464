' Turns numbers typed into the form's text boxes into Double fields of the form, with one handler
' per box that runs when the box loses focus. Lengths are divided by 10. Angles typed in degrees
' are converted to radians with / 180 * π. The segment count is stored without scaling. Several
' boxes write the same field, so for those fields the box that last lost focus decides the value.
' If the text cannot become a number, a message from the settings is shown and the field keeps its
' old value.
Imports Inventor
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form



#Region "Funkce pro ošetření vstupů"

    ''' <summary>
    ''' Public Double fields filled by the handlers below. TD, T_Z and T_Y are not written by any
    ''' handler here, so each keeps 0 until something else sets it.
    ''' </summary>
    Public SSparaX As Double
    Public TL As Double
    Public TD As Double
    Public T_Z As Double
    Public T_Y As Double
    Public TSpara As Double
    Public TUhelSpary As Double
    Public TUhelTrubkyZ As Double
    Public PocatecniPrumer As Double
    Public KoncovyPrumer As Double
    Public SevrenyUhel As Double
    ''' <summary>
    ''' Declared as Double even though it holds a count, so a fractional entry is stored as typed
    ''' rather than being rejected.
    ''' </summary>
    Public PocetSegmentu As Double
    Public Radius As Double


    'Teny - Original A
    Private Sub TextBox72_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox72.LostFocus
        ' sender is typed as Object, so .Text is found by late binding at run time. The string is
        ' then converted to Double implicitly, using the current culture's number format. A
        ' failure in either step throws, and the Catch below handles it.
        Try
            ' Example: typing 250 stores 25. Typing 12.5 stores 1.25, but only where the culture
            ' uses a point as the decimal separator.
            MSpara = sender.Text / 10
        Catch
            ' The assignment never ran, so MSpara keeps its previous value. The box is not cleared
            ' and still shows the rejected text after the message.
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Teny - Původní B
    Private Sub TextBox62_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox62.LostFocus
        Try
            MSparaX = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Stěny - Původní Z
    Private Sub TextBox64_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox64.LostFocus
        Try
            SSpara = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Stěny - Původní X
    Private Sub TextBox65_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox65.LostFocus
        Try
            SSparaX = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Stěny - Falcu
    Private Sub TextBox68_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox68.LostFocus
        Try
            S_Z = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Stěny - Čela
    Private Sub TextBox63_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox63.LostFocus
        Try
            S_Y = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Stěny - Úhel falcu - Původní Z
    Private Sub TextBox59_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox59.LostFocus
        Try
            ' Degrees to radians: 90 gives 90 / 180 * π ≈ 1.5708, and 45 gives about 0.7854.
            ' SUhelTrubkyZ is also written by TextBox97.
            SUhelTrubkyZ = sender.Text / 180 * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Stěny - Úhel falcu - Původní X
    Private Sub TextBox66_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox66.LostFocus
        Try
            SUhelTrubkyX = sender.Text / 180 * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    'Spodní trubky - Původní D
    Private Sub TextBox73_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox73.LostFocus
        Try
            ' The starting and ending diameter boxes use the same 1/10 scaling, so 60 and 40
            ' become 6 and 4.
            PocatecniPrumer = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    'Spodní trubky - Koncový průměr
    Private Sub TextBox74_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox74.LostFocus
        Try
            KoncovyPrumer = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    'Spodní trubky - Sevřený úhel
    Private Sub TextBox75_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox75.LostFocus
        Try
            ' Same degree-to-radian conversion as the other angle boxes, so 30 is stored as about
            ' 0.5236.
            SevrenyUhel = sender.Text / 180 * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    Private Sub TextBox76_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox76.LostFocus
        Try
            ' No scaling: the typed number becomes the segment count directly, so 8 stays 8.
            PocetSegmentu = sender.Text
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    'Spodní trubky - Radius
    Private Sub TextBox77_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox77.LostFocus
        Try
            ' Writes MSpara, the same field written by TextBox72, TextBox87 and TextBox102.
            ' Whichever of these four boxes lost focus last decides the stored value.
            MSpara = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    'Spodní trubky - Radius segmentu
    Private Sub TextBox78_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox78.LostFocus
        Try
            ' Radius is written only by this handler, with the usual 1/10 scaling, so 35 becomes
            ' 3.5.
            Radius = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    'Falc - Délka D
    Private Sub TextBox79_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox79.LostFocus
        Try
            ' MD1 is also written by TextBox85 and TextBox93, so the last of the three boxes to
            ' lose focus wins.
            MD1 = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    'Falc - Délka A
    Private Sub TextBox80_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox80.LostFocus
        Try
            MA = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    'Falc - Délka L
    Private Sub TextBox81_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox81.LostFocus
        Try
            ' ML is shared with TextBox86 and TextBox89 in the same way.
            ML = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    'Nosník - šířka (D příruby) 
    Private Sub TextBox85_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox85.LostFocus
        Try
            MD1 = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Nosník - výška L (výška žebra)
    Private Sub TextBox86_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox86.LostFocus
        Try
            ML = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Nosník - tloušťka (Radius)
    Private Sub TextBox87_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox87.LostFocus
        Try
            MSpara = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Nosník - Úhel  (Radius)
    Private Sub TextBox88_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox88.LostFocus
        Try
            ' MUhelSpary is also written by TextBox101. Both boxes apply the same radian
            ' conversion, so either one can overwrite the other.
            MUhelSpary = sender.Text / 180 * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Strop - Délka L
    Private Sub TextBox90_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox90.LostFocus
        Try
            SL = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Strop - Tloušťka (Radius)
    Private Sub TextBox91_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox91.LostFocus
        Try
            ' SSpara is shared with TextBox64. Both boxes divide by 10, so 20 typed into either
            ' gives 2.
            SSpara = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    'Strop - Úhel  (Radius)
    Private Sub TextBox92_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox92.LostFocus
        Try
            SUhelSpary = sender.Text / 180 * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Trubky - ohyb vrtání  - Původní X 
    Private Sub TextBox97_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox97.LostFocus
        Try
            ' Writes SUhelTrubkyZ, the field TextBox59 also sets, with the same radian conversion.
            SUhelTrubkyZ = sender.Text / 180 * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    'Trubky Délka L (Původní Z)
    Private Sub TextBox94_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox94.LostFocus
        Try
            ' The tube length goes to TL, which no other handler here writes. 1200 becomes 120.
            TL = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    'Trubky - Tloušťka  (Původní Z)
    Private Sub TextBox95_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox95.LostFocus
        Try
            TSpara = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    ' Trubky - Úhel  (Původní Z)
    Private Sub TextBox96_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox96.LostFocus
        Try
            TUhelSpary = sender.Text / 180 * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    ' Trubky - ohyb vrtání  - Původní Z
    Private Sub TextBox98_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox98.LostFocus
        Try
            ' TUhelTrubkyZ is written only here, so this box alone decides its value.
            TUhelTrubkyZ = sender.Text / 180 * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    ' Bokní příruba - šířka (D příruby) 
    Private Sub TextBox93_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox93.LostFocus
        Try
            MD1 = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    ' Bokní příruba - Výška (výška žebra)
    Private Sub TextBox89_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox89.LostFocus
        Try
            ML = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    ' Vybrání sevřený úhel horní trubky rámu
    Private Sub TextBox102_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox102.LostFocus
        Try
            ' Another writer of MSpara. Whatever was stored from TextBox72, TextBox77 or TextBox87
            ' is replaced when this box loses focus with a valid number.
            MSpara = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    ' Sevřený úhel horní trubky rámu
    Private Sub TextBox101_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox101.LostFocus
        Try
            MUhelSpary = sender.Text / 180 * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    'Horní trubky - A
    Private Sub TextBox106_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox106.LostFocus
        Try
            ' SA gets the same 1/10 scaling as the other lengths, so 40 becomes 4. A value that
            ' fails to convert leaves the previous SA in place.
            SA = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

#End Region


End Class
