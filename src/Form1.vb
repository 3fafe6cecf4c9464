' Runs a Windows form that reads sheet-metal styles and materials from an Inventor part document
' into combo boxes, and lets the user edit a style's thickness and k-factor. The focus handlers
' rebuild each list from the document every time. Picking a style fills the thickness, k-factor,
' bend radius and unfold-method boxes. Many text boxes convert their entry into public Double
' fields when they lose focus: lengths are divided by ten and degrees become radians. Other inputs
' call FNPreview on every change, and the buttons open further windows.
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic
Imports Inventor
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns a fixed registry path under HKEY_LOCAL_MACHINE as a plain string; nothing here opens
    ''' or reads the key.
    ''' </summary>
    Public ReadOnly Property RegRoot() As String
        Get
            Return "HKEY_LOCAL_MACHINE\SOFTWARE\PRITENOR\SheetMetalParts"
        End Get
    End Property

    ''' <summary>
    ''' Shared, so every Form1 instance sees the same Inventor application. btSetStyle_Click reads
    ''' its ActiveDocument, so it must be set before that handler runs.
    ''' </summary>
    Public Shared Property ThisApplication() As Inventor.Application
        Get
            Return m_inventorApplication
        End Get
        Set(ByVal value As Inventor.Application)
            m_inventorApplication = value
        End Set
    End Property
    ''' <summary>
    ''' Public as well as shared, so other code can assign it directly without going through the
    ''' property.
    ''' </summary>
    Public Shared m_inventorApplication As Inventor.Application

#Region "Designer"
    ''' <summary>
    ''' WithEvents is what lets the Handles clauses in this class bind to these controls' events.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox213 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox219 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox218 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox217 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox216 As System.Windows.Forms.TextBox
#End Region

    ''' <summary>
    ''' Both combo lists and the style lookup read this document. It must refer to an open part
    ''' before either combo gets focus, because a With block on Nothing throws at the first member
    ''' access.
    ''' </summary>
    Private oGeneralTemplate As Inventor.PartDocument

    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus


        Dim style As SheetMetalStyle
        Dim oSheetMetalCompDef As SheetMetalComponentDefinition

        ' The list is rebuilt from the document on every focus, so it always matches the current
        ' styles and never piles up duplicates. The style picked before is picked again below.
        Dim strStyle As String = ComboBox1.Text
        ComboBox1.Items.Clear()

        With oGeneralTemplate

            'Check part Type
            '====================================================================================
            If .SubType <> "{9C464203-9BAE-11D3-8BAD-0060B0CE6BB4}" Then
                ' The list was already cleared above, so a part of another subtype leaves the
                ' combo empty after this message.
                MsgBox(My.Settings.Msg_01)
                Exit Sub
            End If

            'Show SheetMetalParameters
            '====================================================================================
            oSheetMetalCompDef = .ComponentDefinition

            ' Names are added in collection order, so index 0 chosen below is the first style of
            ' the collection.
            For Each style In oSheetMetalCompDef.SheetMetalStyles
                ComboBox1.Items.Add(style.Name)
            Next

            ' This assumes the part has at least one style. Setting the index raises
            ' SelectedIndexChanged, which fills the thickness, k-factor, radius and unfold fields
            ' for the first style. A style picked before is picked again without that event, so
            ' the values typed into those fields stay.
            If ComboBox1.Items.Contains(strStyle) Then
                RemoveHandler ComboBox1.SelectedIndexChanged, AddressOf ComboBox1_SelectedIndexChanged
                ComboBox1.SelectedItem = strStyle
                AddHandler ComboBox1.SelectedIndexChanged, AddressOf ComboBox1_SelectedIndexChanged
            Else
                ComboBox1.SelectedIndex = 0
            End If

        End With

    End Sub
    ''' <summary>
    ''' Looks the style up by the combo text. This relies on the names added in ComboBox1_GotFocus
    ''' matching the collection's keys exactly.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        Dim oSheetMetalStyle As SheetMetalStyle
        Dim oSheetMetalCompDef As SheetMetalComponentDefinition

        With oGeneralTemplate

            'Check part Type
            '====================================================================================
            If .SubType <> "{9C464203-9BAE-11D3-8BAD-0060B0CE6BB4}" Then
                MsgBox(My.Settings.Msg_01)
                Exit Sub
            End If

            oSheetMetalCompDef = .ComponentDefinition
            oSheetMetalStyle = oSheetMetalCompDef.SheetMetalStyles(ComboBox1.Text)

            ' Thickness and k-factor pass through CStrExprToDouble. The bend radius below is
            ' assigned directly, with only the implicit conversion to text.
            TextBox8.Text = CStrExprToDouble(oSheetMetalStyle.Thickness)
            TextBox10.Text = CStrExprToDouble(oSheetMetalStyle.UnfoldMethod.kFactor)
            TextBox82.Text = oSheetMetalStyle.BendRadius
            TextBox83.Text = oSheetMetalStyle.UnfoldMethod.Name

        End With

    End Sub

    ''' <summary>
    ''' Rebuilds the material list on each focus, like ComboBox1. It checks no subtype and does not
    ''' restore an earlier choice.
    ''' </summary>
    Private Sub ComboBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.GotFocus

        Dim oMaterial As Material
        Dim k As Integer

        ComboBox2.Items.Clear()

        With oGeneralTemplate

            ' Materials is walked from 1 to Count. With no materials the loop body never runs and
            ' the list stays empty.
            For k = 1 To .Materials.Count
                oMaterial = .Materials(k)
                ComboBox2.Items.Add(oMaterial.Name)
            Next

        End With

    End Sub

    ''' <summary>
    ''' Works on the active document, not oGeneralTemplate. The assignment to PartDocument throws if
    ''' another kind of document is active.
    ''' </summary>
    Private Sub btSetStyle_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim oPartDoc As PartDocument
        Dim oSheetMetalCompDef As SheetMetalComponentDefinition
        Dim oSheetMetalStyle As SheetMetalStyle
        Dim dThickness As Double

        oPartDoc = ThisApplication.ActiveDocument
        oSheetMetalCompDef = oPartDoc.ComponentDefinition
        oSheetMetalStyle = oSheetMetalCompDef.SheetMetalStyles(ComboBox1.Text)

        ' The text is converted implicitly, so non-numeric or empty text throws here, before any
        ' parameter is changed. Millimetres become the centimetres of the API, as in the LostFocus handlers.
        dThickness = TextBox8.Text / 10
        ' The chosen style is made active first, and then the document's Thickness parameter is
        ' set. For example, "25" in TextBox8 writes 2.5.
        oSheetMetalStyle.Activate()
        oPartDoc.ComponentDefinition.Parameters.Item("Thickness").Value = dThickness

        ' The k-factor text is converted implicitly and written last. Bad text here throws after
        ' the style has been activated and the thickness already changed.
        oSheetMetalStyle.UnfoldMethod.kFactor = TextBox10.Text
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = True Then
            TextBox84.Enabled = True
        Else
            TextBox84.Enabled = False
        End If

        ' The preview is refreshed whether the box was checked or unchecked.
        FNPreview()

    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so FNPreview is called once for each character typed or deleted.
    ''' </summary>
    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged
        FNPreview()
    End Sub

    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        FNPreview()
    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shown modally, so this handler waits until the dialog closes.
        Dim Licence As New Licence
        Licence.ShowDialog()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim Form3 As New Form3
        ' Modeless, and a new instance is created on each click, so repeated clicks open several
        ' windows.
        Form3.Show()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim AboutBox1 As New AboutBox1
        AboutBox1.Show()
    End Sub

    Private Sub TextBox84_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox84.TextChanged
        FNPreview()
    End Sub

#Region "Declare Variable"

    ''' <summary>
    ''' Length fields hold the entry divided by ten, and the two angle fields hold radians. Several
    ''' text boxes write the same field: ML from TextBox1, 11, 15 and 16; MD1 from 12, 17 and 33;
    ''' MD2 from 5, 13, 24 and 31; MSpara from 9, 14, 18 and 23; M_X from 7 and 22; M_Y from 2 and
    ''' 25. The box that loses focus last decides the value.
    ''' </summary>
    Public MD1 As Double
    Public MD2 As Double
    Public ML As Double
    Public MSpara As Double
    Public MUhelSpary As Double
    Public M_X As Double
    Public M_Y As Double
    Public MA As Double
    Public MB As Double
    Public SD As Double
    Public SL As Double
    Public SSpara As Double
    Public SUhelSpary As Double
    ''' <summary>
    ''' Set only by TextBox27_LostFocus, as the typed text plus ".ipt".
    ''' </summary>
    Public MFileName As String

#End Region

    ''' <summary>
    ''' Every LostFocus handler below follows this pattern. The late-bound sender.Text is divided,
    ''' which converts the text to Double. Empty or non-numeric text throws, the message is shown,
    ''' and the field keeps its previous value. Example: "120" gives 12.
    ''' </summary>
    Private Sub TextBox9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.LostFocus
        Try
            MSpara = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub
    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        Try
            ' Degrees become radians: "45" gives 45 / 180 × π ≈ 0.785.
            MUhelSpary = sender.Text / 180 * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        Try
            ML = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        Try
            MD2 = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.LostFocus
        Try
            M_X = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        Try
            M_Y = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.LostFocus
        Try
            MB = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        Try
            MA = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox27_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Example: "Bracket" becomes "Bracket.ipt", and an empty box gives ".ipt". No check is
        ' made for text that already ends in ".ipt".
        MFileName = sender.Text & ".ipt"
    End Sub

    Private Sub TextBox11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.LostFocus
        Try
            ML = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.LostFocus
        Try
            MD1 = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.LostFocus
        Try
            MD2 = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox14.LostFocus
        Try
            MSpara = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox15.LostFocus
        Try
            ML = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox23_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.LostFocus
        Try
            MSpara = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox22_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.LostFocus
        Try
            M_X = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox25_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.LostFocus
        Try
            M_Y = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox24_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox24.LostFocus
        Try
            MD2 = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox17_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox17.LostFocus
        Try
            MD1 = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox31_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox31.LostFocus
        Try
            MD2 = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox33_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox33.LostFocus
        Try
            MD1 = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub


    Private Sub TextBox16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox16.LostFocus
        Try
            ML = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox18_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox18.LostFocus
        Try
            MSpara = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' SD, SSpara, SUhelSpary and SL each have a single source box, unlike most of the M fields
    ''' above.
    ''' </summary>
    Private Sub TextBox29_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox29.LostFocus
        Try
            SD = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.LostFocus
        Try
            SSpara = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub

    Private Sub TextBox21_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21.LostFocus
        Try
            ' Same conversion as TextBox4: "90" gives π / 2 ≈ 1.571.
            SUhelSpary = sender.Text / 180 * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub


    Private Sub TextBox20_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.LostFocus
        ' The implicit conversion follows the current culture's number format, so in a culture
        ' that uses a decimal comma "7,5" gives 0.75 while "7.5" may not parse as intended.
        Try
            SL = sender.Text / 10
        Catch
            MsgBox(My.Settings.Msg_03)
            Exit Sub
        End Try
    End Sub




End Class
