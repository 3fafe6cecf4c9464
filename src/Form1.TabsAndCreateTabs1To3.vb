' Windows form that builds Inventor parts from templates and places them into the open assembly.
' Text-box LostFocus handlers parse typed dimensions into form-level fields, and each tab's Enter
' handler calls ResetParams and picks the template file(s) for that shape. A button click then
' checks that an assembly is active and refreshes the fields through UpdateParams. It creates a
' part from TemplateFile, writes the fields into named model parameters and sets material and
' view. Finally it saves the part into a folder named after the assembly, inserts it as a
' component and closes the form when CheckBox2 is ticked.
Imports Inventor

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Base folder that every template name is appended to by plain string concatenation, so it
    ''' must end with a path separator for the names to land inside it.
    ''' </summary>
    Dim TemplatePath As String
    Public TemplateFile As String
    ''' <summary>
    ''' Second template, set only by the tabs whose shapes use two or three part files; tabs that
    ''' set only TemplateFile leave whatever an earlier tab put here.
    ''' </summary>
    Public STemplateFile As String
    ''' <summary>
    ''' Third template, set only when TabPage10 is entered.
    ''' </summary>
    Public TTemplateFile As String

    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl

#Region " T R U B K Y "

    ''' <summary>
    ''' Each LostFocus handler here follows one pattern: the late-bound sender.Text is converted to
    ''' Double and divided by ten, e.g. 250 becomes 25. Text that cannot convert, including an empty
    ''' box, throws, shows Msg_03 and leaves the field at its previous value.
    ''' </summary>
    Private Sub TextBox108_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox108.LostFocus
        'TRUBKA
        'Délka
        Try
            SB = (sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub


    Private Sub TextBox107_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox107.LostFocus
        'Sirka spary
        Try
            SSpara = (sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    Private Sub TextBox105_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox105.LostFocus
        'Sirka spary x
        Try
            SSparaX = (sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    Private Sub TextBox103_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox103.LostFocus
        'DV1
        Try
            SL = (sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    ''' <summary>
    ''' Angles are turned from degrees to radians, e.g. 90 gives 90/180*PI = 1.5708.
    ''' </summary>
    Private Sub TextBox104_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox104.LostFocus
        'Uhel rozevreni trubky
        Try
            SUhelTrubkyX = (sender.Text / 180) * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    Private Sub TextBox99_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox99.LostFocus
        'Uhel rozevreni trubky
        Try
            SUhelTrubkyZ = (sender.Text / 180) * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub
    ''' <summary>
    ''' S_Y, SL and SSpara are also written by handlers in the other region, so whichever box lost
    ''' focus last sets the value used by the next build.
    ''' </summary>
    Private Sub TextBox109_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox109.LostFocus
        Try
            S_Z = (sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub
    Private Sub TextBox100_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox100.LostFocus
        Try
            S_Y = (sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

#End Region

#Region " K R U H   P L N Y "
    Private Sub TextBox212_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox212.LostFocus
        Try
            SD = (sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the same S_Y field as TextBox100.
    ''' </summary>
    Private Sub TextBox213_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox213.LostFocus
        'Odsazeni od stredu y
        Try
            S_Y = (sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    Private Sub TextBox214_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox214.LostFocus
        Try
            SL = (sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    Private Sub TextBox216_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox216.LostFocus
        Try
            ML = (sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    Private Sub TextBox217_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox217.LostFocus
        Try
            MUhelSpary = (sender.Text / 180) * Math.PI
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    ''' <summary>
    ''' Shares SSpara with TextBox107.
    ''' </summary>
    Private Sub TextBox218_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox218.LostFocus
        Try
            SSpara = (sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    Private Sub TextBox219_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox219.LostFocus
        Try
            MSpara = (sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub

    Private Sub TextBox223_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox223.LostFocus
        Try
            MD1 = (sender.Text / 10)
        Catch
            MsgBox(My.Settings.Msg_03)
        End Try
    End Sub
#End Region

#Region " S H E E T S "
    ''' <summary>
    ''' Entering a tab clears the parameters through ResetParams and then points TemplateFile at
    ''' that tab's template, so a build always uses the template of the tab most recently entered.
    ''' </summary>
    Private Sub TabPage1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        ResetParams()
        TemplateFile = TemplatePath + "0001.ipt"
    End Sub
    Private Sub TabPage2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        ResetParams()
        TemplateFile = TemplatePath + "0002.ipt"
    End Sub
    Private Sub TabPage3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        ResetParams()
        TemplateFile = TemplatePath + "0003.ipt"
    End Sub
    Private Sub TabPage4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Enter
        ResetParams()
        TemplateFile = TemplatePath + "0004-1.ipt"
        STemplateFile = TemplatePath + "0004-2.ipt"
    End Sub
    ''' <summary>
    ''' Uses the same two templates as TabPage4.
    ''' </summary>
    Private Sub TabPage5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Enter
        ResetParams()
        TemplateFile = TemplatePath + "0004-1.ipt"
        STemplateFile = TemplatePath + "0004-2.ipt"
    End Sub
    Private Sub TabPage6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Enter
        ResetParams()
        TemplateFile = TemplatePath + "0005-1.ipt"
        STemplateFile = TemplatePath + "0005-2.ipt"
    End Sub
    Private Sub TabPage7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage7.Enter
        ResetParams()
        TemplateFile = TemplatePath + "0006-1.ipt"
        STemplateFile = TemplatePath + "0006-2.ipt"
    End Sub
    Private Sub TabPage8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8.Enter
        ResetParams()
        TemplateFile = TemplatePath + "0007.ipt"
    End Sub
    Private Sub TabPage9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage9.Enter
        ResetParams()
        TemplateFile = TemplatePath + "0008.ipt"
    End Sub
    Private Sub TabPage10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage10.Enter
        ResetParams()
        TemplateFile = TemplatePath + "0009-1.ipt"
        STemplateFile = TemplatePath + "0009-2.ipt"
        TTemplateFile = TemplatePath + "0009-3.ipt"
    End Sub
    Private Sub TabPage11_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage11.Enter
        ResetParams()
        TemplateFile = TemplatePath + "0010-1.ipt"
        STemplateFile = TemplatePath + "0010-2.ipt"
    End Sub
    Private Sub TabPage12_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage12.Enter
        ResetParams()
        TemplateFile = TemplatePath + "0012-1.ipt"
        STemplateFile = TemplatePath + "0012-2.ipt"
    End Sub
#End Region

    ''' <summary>
    ''' Returns True only when the active document is an assembly; otherwise it shows Msg_14 and
    ''' closes the form before returning False, so callers must exit at once on False.
    ''' </summary>
    Private Function LegalEnvironment() As Boolean
        If ThisApplication.ActiveDocument.DocumentType = DocumentTypeEnum.kAssemblyDocumentObject Then
            Return True
        End If

        MsgBox(My.Settings.Msg_14)
        Me.Close()
        Return False
    End Function

    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        If Not LegalEnvironment() Then Exit Sub

        ' UpdateParams runs before the part is created, so the fields written below reflect the
        ' current controls.
        UpdateParams(sender)

        Dim InventorAsm As AssemblyDocument = ThisApplication.ActiveDocument
        ' The third argument creates the document visible; the returned part is used directly, not
        ' read back from ActiveDocument.
        Dim PartDoc As PartDocument = ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, TemplateFile, True)

        PartDoc.ComponentDefinition.Parameters("B_").Value = MA 'Delka
        PartDoc.ComponentDefinition.Parameters("H_").Value = MB 'Sirka
        PartDoc.ComponentDefinition.Parameters("D_").Value = MD2 'Prumer 1
        PartDoc.ComponentDefinition.Parameters("X_").Value = M_X 'Odsazeni na ose řez u x
        PartDoc.ComponentDefinition.Parameters("Y_").Value = M_Y 'Odsazeni na ose řez u y
        PartDoc.ComponentDefinition.Parameters("L_").Value = ML 'Délka trubky
        PartDoc.ComponentDefinition.Parameters("UHEL_SPARY_SE_ZAKLADNOU").Value = MUhelSpary 'Uhel rozevreni spary
        PartDoc.ComponentDefinition.Parameters("SIRKA_SPARY").Value = MSpara  'Sirka spary


        ' The cast to SheetMetalComponentDefinition further down needs this subtype; any other
        ' subtype shows Msg_01 and closes the new part without saving. The parameter values
        ' already written are discarded with it.
        If PartDoc.SubType <> "{9C464203-9BAE-11D3-8BAD-0060B0CE6BB4}" Then
            MsgBox(My.Settings.Msg_01)
            PartDoc.Close(SkipSave:=True)
            Exit Sub

        End If

        Dim oSheetComp As SheetMetalComponentDefinition = PartDoc.ComponentDefinition

        With oSheetComp
            Try
                ' Activates the style named by the combo box. When nothing is selected or no style
                ' has that name, the call throws and the first style of the 1-based collection is
                ' used instead.
                .SheetMetalStyles.Item(ComboBox1.SelectedItem.ToString).Activate()
            Catch
                .SheetMetalStyles.Item(1).Activate()
            End Try
        End With
        SetMaterial(PartDoc)
        PartDoc.Update()
        IsoView()
        SetMaterial(PartDoc)
        PartDoc.Update()
        IsoView()
        Dim TargetPath As String
        ' Drops the last four characters of the assembly path and adds a separator, e.g.
        ' C:\Proj\Asm1.iam becomes C:\Proj\Asm1\, so the part is saved in a folder named after the
        ' assembly. This assumes a three-letter extension.
        TargetPath = Strings.Left(InventorAsm.FullDocumentName, Len(InventorAsm.FullDocumentName) - 4) + "\"


        ' When SavePartTo reports failure, the handler returns before inserting the component,
        ' before closing the part and before the CheckBox2 close.
        If Not SavePartTo(PartDoc, TargetPath, "", True) Then
            Exit Sub
        End If

        ' Insertion happens after the save, so the component refers to the saved file; the part
        ' document is closed only afterwards.
        PasteCompToAsm(PartDoc, InventorAsm)
        PartDoc.Close(False)

        If CheckBox2.Checked Then
            Me.Close()
        End If
    End Sub

#Region "T R U B K A"

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Stores the state of all controls under TabControl1 before the environment check, so it
        ' runs even when the form is about to close.
        AllControlsSave(TabControl1, True)

        If Not LegalEnvironment() Then Exit Sub

        If ThisApplication.ActiveDocument.Type <> ObjectTypeEnum.kAssemblyDocumentObject Then
            MsgBox(My.Settings.Msg_04)
        Else

            UpdateParams(sender)

            Dim InventorAsm As AssemblyDocument = ThisApplication.ActiveDocument
            ' The new part is read back through ActiveDocument, which relies on the newly added
            ' visible document becoming the active one.
            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, TemplateFile, True)
            Dim PartDoc As PartDocument = ThisApplication.ActiveDocument
            PartDoc.ComponentDefinition.Parameters("B_").Value = MA 'Delka
            PartDoc.ComponentDefinition.Parameters("H_").Value = MB 'Sirka
            PartDoc.ComponentDefinition.Parameters("D_").Value = MD2 'Prumer 1
            PartDoc.ComponentDefinition.Parameters("X_").Value = M_X 'Odsazeni na ose řez u x
            PartDoc.ComponentDefinition.Parameters("Y_").Value = M_Y 'Odsazeni na ose řez u y
            PartDoc.ComponentDefinition.Parameters("L_").Value = ML 'Délka trubky
            PartDoc.ComponentDefinition.Parameters("UHEL_SPARY_SE_ZAKLADNOU").Value = MUhelSpary 'Uhel rozevreni spary
            PartDoc.ComponentDefinition.Parameters("SIRKA_SPARY").Value = MSpara  'Sirka spary

            Dim oSheetComp As SheetMetalComponentDefinition = PartDoc.ComponentDefinition


            ' The thickness text is handed over unchanged as a parameter expression, with no
            ' division by ten; an empty box falls back to 0.01.
            If TextBox8.Text <> "" Then
                oSheetComp.Thickness.Expression = TextBox8.Text
            Else
                oSheetComp.Thickness.Expression = 0.01

            End If

            SetMaterial(PartDoc)
            PartDoc.Update()
            IsoView()
            Dim TargetPath As String
            TargetPath = Strings.Left(InventorAsm.FullDocumentName, Len(InventorAsm.FullDocumentName) - 4) + "\"
            If Not SavePartTo(PartDoc, TargetPath, "", True) Then
                Exit Sub
            End If

            PasteCompToAsm(PartDoc, InventorAsm)
            PartDoc.Close(False)
        End If

        If CheckBox2.Checked Then
            Me.Close()
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Builds the part whose parameters are two diameters, a height and a gap width, taken from
    ''' MD1, MD2, ML and MSpara.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If Not LegalEnvironment() Then Exit Sub

        If ThisApplication.ActiveDocument.Type <> ObjectTypeEnum.kAssemblyDocumentObject Then
            MsgBox(My.Settings.Msg_04)
        Else

            UpdateParams(sender)

            Dim InventorAsm As AssemblyDocument = ThisApplication.ActiveDocument

            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, TemplateFile, True)
            Dim PartDoc As PartDocument = ThisApplication.ActiveDocument

            PartDoc.ComponentDefinition.Parameters("VELKY_PRUMER").Value = MD1
            PartDoc.ComponentDefinition.Parameters("MALY_PRUMER").Value = MD2
            PartDoc.ComponentDefinition.Parameters("VYSKA").Value = ML
            PartDoc.ComponentDefinition.Parameters("SIRKA_SPARY").Value = MSpara
            If TextBox8.Text <> "" Then
                ' Unlike Button2, the thickness text is divided by ten and set as a numeric value,
                ' e.g. 2 gives 0.2; a non-numeric entry throws here because there is no Try. An
                ' empty box gives 0.01.
                PartDoc.ComponentDefinition.Parameters("TL_").Value = (TextBox8.Text / 10)
            Else
                PartDoc.ComponentDefinition.Parameters("TL_").Value = 0.01
            End If

            SetMaterial(PartDoc)

            PartDoc.Update()
            IsoView()

            Dim TargetPath As String
            TargetPath = Strings.Left(InventorAsm.FullDocumentName, Len(InventorAsm.FullDocumentName) - 4) + "\"

            If Not SavePartTo(PartDoc, TargetPath, "", True) Then
                Exit Sub
            End If

            PasteCompToAsm(PartDoc, InventorAsm)
            PartDoc.Close(False)
        End If

        If CheckBox2.Checked Then
            Me.Close()
        End If


    End Sub

    ''' <summary>
    ''' Template parameters for this shape carry the same names as the form fields that feed them.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        If Not LegalEnvironment() Then Exit Sub

        If ThisApplication.ActiveDocument.Type <> ObjectTypeEnum.kAssemblyDocumentObject Then
            MsgBox(My.Settings.Msg_04)
        Else

            Dim InventorAsm As AssemblyDocument = ThisApplication.ActiveDocument

            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, TemplateFile, True)
            Dim PartDoc As PartDocument = ThisApplication.ActiveDocument

            ' Here UpdateParams runs after the part is created and activated, so the new part is
            ' already the active document while the fields are refreshed.
            UpdateParams(sender)

            PartDoc.ComponentDefinition.Parameters("MD1").Value = MD1
            PartDoc.ComponentDefinition.Parameters("MD2").Value = MD2
            PartDoc.ComponentDefinition.Parameters("ML").Value = ML
            PartDoc.ComponentDefinition.Parameters("M_X").Value = M_X
            PartDoc.ComponentDefinition.Parameters("M_Y").Value = M_Y
            PartDoc.ComponentDefinition.Parameters("MSpara").Value = MSpara
            If TextBox8.Text <> "" Then
                PartDoc.ComponentDefinition.Parameters("TL_").Value = (TextBox8.Text / 10)
            Else
                PartDoc.ComponentDefinition.Parameters("TL_").Value = 0.01
            End If

            SetMaterial(PartDoc)
            PartDoc.Update()
            IsoView()

            Dim TargetPath As String
            ' Same folder rule as the other buttons: the assembly path minus its four-character
            ' extension, plus a separator.
            TargetPath = Strings.Left(InventorAsm.FullDocumentName, Len(InventorAsm.FullDocumentName) - 4) + "\"

            If Not SavePartTo(PartDoc, TargetPath, "", True) Then
                Exit Sub
            End If

            PasteCompToAsm(PartDoc, InventorAsm)
            PartDoc.Close(False)
        End If

        If CheckBox2.Checked Then
            Me.Close()
        End If


    End Sub


End Class
