' Builds a two-part subassembly from templates and places it into the assembly the user has open.
' Four button handlers do this, and they differ only in which named parameters they write into the
' parts. Each handler checks the environment and that the active document is an assembly, then
' refreshes the form's values through UpdateParams. It creates an empty assembly and two parts,
' from TemplateFile and then STemplateFile; each part gets the form's values, a material and an
' update, and is shown, saved, placed and grounded in the new assembly, then closed. The new
' assembly is then saved, placed into the open assembly and closed; because documents are picked
' up through ThisApplication.ActiveDocument, the order of the Documents.Add calls and the reads
' after them matters.
Imports Inventor
Imports Microsoft.Win32
Imports VB = Microsoft.VisualBasic
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the MD1/MD2, SD/SL and SUhelSpary parameter set into both parts; Button7_Click runs
    ''' the same steps with the same set.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' If LegalEnvironment reports False, nothing is created and the CheckBox2 auto-close at
        ' the end is skipped too.
        If LegalEnvironment() = False Then Exit Sub

        Dim ActiveDoc As Inventor.Document : ActiveDoc = ThisApplication.ActiveDocument

        ' Only an open assembly can receive the finished subassembly; for any other document type
        ' the handler shows Msg_04 and falls through to the CheckBox2 check.
        If ActiveDoc.Type <> ObjectTypeEnum.kAssemblyDocumentObject Then
            MsgBox(My.Settings.Msg_04)
        Else

            ' The sender is passed on, so UpdateParams can tell which button started the run; it
            ' runs before any value below is read from the form's members.
            UpdateParams(sender)

            ' Captured before the Documents.Add calls, because each Add makes the new document
            ' active, after which ActiveDocument no longer returns the user's assembly.
            Dim AsmDoc As AssemblyDocument = ThisApplication.ActiveDocument
            ThisApplication.Documents.Add(DocumentTypeEnum.kAssemblyDocumentObject)
            ' Picks up the document created on the previous line, relying on Add having made it
            ' the active one.
            Dim NewAsmDoc As AssemblyDocument = ThisApplication.ActiveDocument
            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, TemplateFile)
            Dim Doc1 As PartDocument = ThisApplication.ActiveDocument


            ' Parameters are looked up by name, so every name written here must exist in the
            ' template; they are set one at a time and the model is rebuilt only once, at
            ' Doc1.Update.
            Doc1.ComponentDefinition.Parameters("MD1").Value = MD1
            Doc1.ComponentDefinition.Parameters("MD2").Value = MD2
            Doc1.ComponentDefinition.Parameters.Item("ML").Value = Me.ML

            Doc1.ComponentDefinition.Parameters.Item("MSpara").Value = Me.MSpara

            Doc1.ComponentDefinition.Parameters.Item("SD").Value = Me.SD


            Doc1.ComponentDefinition.Parameters.Item("SL").Value = Me.SL

            Doc1.ComponentDefinition.Parameters.Item("SSpara").Value = Me.SSpara



            Doc1.ComponentDefinition.Parameters.Item("SUhelSpary").Value = Me.SUhelSpary


            Doc1.ComponentDefinition.Parameters.Item("S_Z").Value = Me.S_Z


            Doc1.ComponentDefinition.Parameters.Item("S_Y").Value = Me.S_Y

            Doc1.ComponentDefinition.Parameters.Item("SUhelTrubkyX").Value = Me.SUhelTrubkyX

            Doc1.ComponentDefinition.Parameters.Item("SUhelTrubkyZ").Value = Me.SUhelTrubkyZ

            ' An empty TextBox8 yields 0.01 instead of zero. Any other text goes through VB's
            ' implicit string-to-Double conversion and is divided by 10, so "25" gives 2.5; text
            ' that is not a number makes that conversion throw.
            If TextBox8.Text <> "" Then
                Doc1.ComponentDefinition.Parameters.Item("TL_").Value = TextBox8.Text / 10
            Else
                Doc1.ComponentDefinition.Parameters.Item("TL_").Value = 0.01

            End If


            ' Material and Update come after every parameter is set, so the rebuild sees the
            ' complete set.
            SetMaterial(Doc1)
            Doc1.Update()

            ' The view is set after the update so the user sees the rebuilt part; the modal
            ' message box that follows holds the run until the user confirms, before anything is
            ' saved.
            IsoView()

            MsgBox(My.Settings.Msg_05)

            ' Drops the last four characters of the open assembly's full file name, which removes
            ' an extension such as ".iam", and appends a backslash, so "…\Frame.iam" becomes
            ' "…\Frame\"; both parts and the new assembly are saved into that folder.
            Dim TargetPath As String = VB.Left(AsmDoc.FullDocumentName, Len(AsmDoc.FullDocumentName) - 4) & "\"

            ' A False result ends the handler at once, leaving NewAsmDoc and Doc1 open and
            ' skipping the CheckBox2 check.
            If SavePartTo(Doc1, TargetPath, 1, True) = False Then Exit Sub

            ' NewAsmDoc is still empty when the first part is placed, so that part is occurrence 1
            ' and grounding Item(1) fixes it in place.
            PasteCompToAsm(Doc1, NewAsmDoc)
            NewAsmDoc.ComponentDefinition.Occurrences.Item(1).Grounded = True
            ' Closed only after it has been saved and placed in NewAsmDoc.
            Doc1.Close(False)

            ' From here the Doc1 sequence repeats with STemplateFile; the values come from the
            ' same form members, so both parts share every dimension.
            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, STemplateFile) ' creating and setting the doc 2
            Dim Doc2 As PartDocument = ThisApplication.ActiveDocument

            Doc2.ComponentDefinition.Parameters("MD1").Value = MD1
            Doc2.ComponentDefinition.Parameters("MD2").Value = MD2
            Doc2.ComponentDefinition.Parameters.Item("ML").Value = Me.ML

            Doc2.ComponentDefinition.Parameters.Item("MSpara").Value = Me.MSpara

            Doc2.ComponentDefinition.Parameters.Item("SD").Value = Me.SD


            Doc2.ComponentDefinition.Parameters.Item("SL").Value = Me.SL

            Doc2.ComponentDefinition.Parameters.Item("SSpara").Value = Me.SSpara



            Doc2.ComponentDefinition.Parameters.Item("SUhelSpary").Value = Me.SUhelSpary


            Doc2.ComponentDefinition.Parameters.Item("S_Z").Value = Me.S_Z


            Doc2.ComponentDefinition.Parameters.Item("S_Y").Value = Me.S_Y

            Doc2.ComponentDefinition.Parameters.Item("SUhelTrubkyX").Value = Me.SUhelTrubkyX

            Doc2.ComponentDefinition.Parameters.Item("SUhelTrubkyZ").Value = Me.SUhelTrubkyZ

            If TextBox8.Text <> "" Then
                Doc2.ComponentDefinition.Parameters.Item("TL_").Value = TextBox8.Text / 10
            Else
                Doc2.ComponentDefinition.Parameters.Item("TL_").Value = 0.01

            End If

            SetMaterial(Doc2)
            Doc2.Update()
            IsoView()

            ' Second pause, shown after the second part is rebuilt and displayed and before it is
            ' saved.
            MsgBox(My.Settings.Msg_06)



            TargetPath = VB.Left(AsmDoc.FullDocumentName, Len(AsmDoc.FullDocumentName) - 4) & "\"

            ' AsmDoc has not changed, so this is the same folder the first part went to.
            If SavePartTo(Doc2, TargetPath, 2, True) = False Then Exit Sub

            PasteCompToAsm(Doc2, NewAsmDoc)
            ' Relies on PasteCompToAsm having added one occurrence per part, which makes the
            ' second part occurrence 2.
            NewAsmDoc.ComponentDefinition.Occurrences.Item(2).Grounded = True
            Doc2.Close(False)

            ' Third pause, before the subassembly holding both parts is saved.
            MsgBox(My.Settings.Msg_07)

            TargetPath = VB.Left(AsmDoc.FullDocumentName, Len(AsmDoc.FullDocumentName) - 4) & "\"

            ' Saved into the same folder as its two parts; a False result ends the handler with
            ' NewAsmDoc still open.
            If SaveAsmTo(NewAsmDoc, TargetPath, 0, True) = False Then Exit Sub

            ' The subassembly goes into the assembly that was active when the button was pressed,
            ' not into whatever document is active now.
            PasteCompToAsm(NewAsmDoc, AsmDoc)

            ' Only the new assembly is closed; AsmDoc stays open with the subassembly added.
            NewAsmDoc.Close(False)

        End If

        ' Reached after a full run and after the Msg_04 message, but not after any early Exit Sub.
        If CheckBox2.Checked = True Then Me.Close()

    End Sub

    ''' <summary>
    ''' Same steps as Button6_Click, writing the same MD1/MD2, SD/SL and SUhelSpary set into both
    ''' parts.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        If LegalEnvironment() = False Then Exit Sub

        Dim ActiveDoc As Inventor.Document : ActiveDoc = ThisApplication.ActiveDocument

        If ActiveDoc.Type <> ObjectTypeEnum.kAssemblyDocumentObject Then
            MsgBox(My.Settings.Msg_04)
        Else

            ' As in Button6_Click, the form's values are refreshed before any of them is copied
            ' into the parts.
            UpdateParams(sender)

            Dim AsmDoc As AssemblyDocument = ThisApplication.ActiveDocument
            ThisApplication.Documents.Add(DocumentTypeEnum.kAssemblyDocumentObject)
            Dim NewAsmDoc As AssemblyDocument = ThisApplication.ActiveDocument
            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, TemplateFile)
            Dim Doc1 As PartDocument = ThisApplication.ActiveDocument


            Doc1.ComponentDefinition.Parameters("MD1").Value = MD1
            Doc1.ComponentDefinition.Parameters("MD2").Value = MD2
            Doc1.ComponentDefinition.Parameters.Item("ML").Value = Me.ML

            Doc1.ComponentDefinition.Parameters.Item("MSpara").Value = Me.MSpara

            Doc1.ComponentDefinition.Parameters.Item("SD").Value = Me.SD


            Doc1.ComponentDefinition.Parameters.Item("SL").Value = Me.SL

            Doc1.ComponentDefinition.Parameters.Item("SSpara").Value = Me.SSpara



            Doc1.ComponentDefinition.Parameters.Item("SUhelSpary").Value = Me.SUhelSpary


            Doc1.ComponentDefinition.Parameters.Item("S_Z").Value = Me.S_Z


            Doc1.ComponentDefinition.Parameters.Item("S_Y").Value = Me.S_Y

            Doc1.ComponentDefinition.Parameters.Item("SUhelTrubkyX").Value = Me.SUhelTrubkyX

            Doc1.ComponentDefinition.Parameters.Item("SUhelTrubkyZ").Value = Me.SUhelTrubkyZ

            If TextBox8.Text <> "" Then
                Doc1.ComponentDefinition.Parameters.Item("TL_").Value = TextBox8.Text / 10
            Else
                Doc1.ComponentDefinition.Parameters.Item("TL_").Value = 0.01

            End If


            SetMaterial(Doc1)
            Doc1.Update()


            IsoView()

            MsgBox(My.Settings.Msg_05)


            ' Same folder rule as in Button6_Click: the open assembly's name without its last four
            ' characters, plus a backslash.
            Dim TargetPath As String = VB.Left(AsmDoc.FullDocumentName, Len(AsmDoc.FullDocumentName) - 4) & "\"

            If SavePartTo(Doc1, TargetPath, 1, True) = False Then Exit Sub

            PasteCompToAsm(Doc1, NewAsmDoc)
            NewAsmDoc.ComponentDefinition.Occurrences.Item(1).Grounded = True
            Doc1.Close(False)

            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, STemplateFile) ' creating and setting the doc 2
            Dim Doc2 As PartDocument = ThisApplication.ActiveDocument

            Doc2.ComponentDefinition.Parameters("MD1").Value = MD1
            Doc2.ComponentDefinition.Parameters("MD2").Value = MD2
            Doc2.ComponentDefinition.Parameters.Item("ML").Value = Me.ML

            Doc2.ComponentDefinition.Parameters.Item("MSpara").Value = Me.MSpara

            Doc2.ComponentDefinition.Parameters.Item("SD").Value = Me.SD


            Doc2.ComponentDefinition.Parameters.Item("SL").Value = Me.SL

            Doc2.ComponentDefinition.Parameters.Item("SSpara").Value = Me.SSpara



            Doc2.ComponentDefinition.Parameters.Item("SUhelSpary").Value = Me.SUhelSpary


            Doc2.ComponentDefinition.Parameters.Item("S_Z").Value = Me.S_Z


            Doc2.ComponentDefinition.Parameters.Item("S_Y").Value = Me.S_Y

            Doc2.ComponentDefinition.Parameters.Item("SUhelTrubkyX").Value = Me.SUhelTrubkyX

            Doc2.ComponentDefinition.Parameters.Item("SUhelTrubkyZ").Value = Me.SUhelTrubkyZ

            If TextBox8.Text <> "" Then
                Doc2.ComponentDefinition.Parameters.Item("TL_").Value = TextBox8.Text / 10
            Else
                Doc2.ComponentDefinition.Parameters.Item("TL_").Value = 0.01

            End If

            SetMaterial(Doc2)
            Doc2.Update()

            IsoView()

            MsgBox(My.Settings.Msg_06)


            TargetPath = VB.Left(AsmDoc.FullDocumentName, Len(AsmDoc.FullDocumentName) - 4) & "\"

            ' A failed save here leaves NewAsmDoc open with only the first part placed in it.
            If SavePartTo(Doc2, TargetPath, 2, True) = False Then Exit Sub

            PasteCompToAsm(Doc2, NewAsmDoc)
            NewAsmDoc.ComponentDefinition.Occurrences.Item(2).Grounded = True
            Doc2.Close(False)

            MsgBox(My.Settings.Msg_07)

            TargetPath = VB.Left(AsmDoc.FullDocumentName, Len(AsmDoc.FullDocumentName) - 4) & "\"

            If SaveAsmTo(NewAsmDoc, TargetPath, 0, True) = False Then Exit Sub

            PasteCompToAsm(NewAsmDoc, AsmDoc)

            NewAsmDoc.Close(False)

        End If

        ' Skipped whenever one of the save steps above returned False.
        If CheckBox2.Checked = True Then Me.Close()

    End Sub

    ''' <summary>
    ''' Writes MA_/MB_ in place of MD1/MD2 and adds MSparaX, keeping SD, SL and SUhelSpary; the rest
    ''' of the sequence matches Button6_Click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If LegalEnvironment() = False Then Exit Sub

        Dim ActiveDoc As Inventor.Document : ActiveDoc = ThisApplication.ActiveDocument

        If ActiveDoc.Type <> ObjectTypeEnum.kAssemblyDocumentObject Then
            MsgBox(My.Settings.Msg_04)
        Else

            UpdateParams(sender)

            Dim AsmDoc As AssemblyDocument = ThisApplication.ActiveDocument
            ThisApplication.Documents.Add(DocumentTypeEnum.kAssemblyDocumentObject)
            Dim NewAsmDoc As AssemblyDocument = ThisApplication.ActiveDocument
            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, TemplateFile)
            Dim Doc1 As PartDocument = ThisApplication.ActiveDocument


            ' The form members MA and MB go into parameters whose names end in an underscore, MA_
            ' and MB_, so the templates used with this button must define those names.
            Doc1.ComponentDefinition.Parameters("MA_").Value = MA
            Doc1.ComponentDefinition.Parameters("MB_").Value = MB
            Doc1.ComponentDefinition.Parameters.Item("ML").Value = Me.ML

            Doc1.ComponentDefinition.Parameters.Item("MSpara").Value = Me.MSpara
            Doc1.ComponentDefinition.Parameters.Item("MSparaX").Value = Me.MSparaX


            Doc1.ComponentDefinition.Parameters.Item("SD").Value = Me.SD


            Doc1.ComponentDefinition.Parameters.Item("SL").Value = Me.SL

            Doc1.ComponentDefinition.Parameters.Item("SSpara").Value = Me.SSpara


            Doc1.ComponentDefinition.Parameters.Item("SUhelSpary").Value = Me.SUhelSpary


            Doc1.ComponentDefinition.Parameters.Item("S_Z").Value = Me.S_Z


            Doc1.ComponentDefinition.Parameters.Item("S_Y").Value = Me.S_Y

            Doc1.ComponentDefinition.Parameters.Item("SUhelTrubkyX").Value = Me.SUhelTrubkyX

            Doc1.ComponentDefinition.Parameters.Item("SUhelTrubkyZ").Value = Me.SUhelTrubkyZ

            If TextBox8.Text <> "" Then
                Doc1.ComponentDefinition.Parameters.Item("TL_").Value = TextBox8.Text / 10
            Else
                Doc1.ComponentDefinition.Parameters.Item("TL_").Value = 0.01

            End If


            SetMaterial(Doc1)
            Doc1.Update()


            IsoView()

            MsgBox(My.Settings.Msg_05)

            Dim TargetPath As String = VB.Left(AsmDoc.FullDocumentName, Len(AsmDoc.FullDocumentName) - 4) & "\"

            If SavePartTo(Doc1, TargetPath, 1, True) = False Then Exit Sub

            PasteCompToAsm(Doc1, NewAsmDoc)
            NewAsmDoc.ComponentDefinition.Occurrences.Item(1).Grounded = True
            Doc1.Close(False)

            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, STemplateFile) ' creating and setting the doc 2
            ' The second part gets the same MA_/MB_/MSparaX set that Doc1 received.
            Dim Doc2 As PartDocument = ThisApplication.ActiveDocument

            Doc2.ComponentDefinition.Parameters("MA_").Value = MA
            Doc2.ComponentDefinition.Parameters("MB_").Value = MB
            Doc2.ComponentDefinition.Parameters.Item("ML").Value = Me.ML

            Doc2.ComponentDefinition.Parameters.Item("MSpara").Value = Me.MSpara
            Doc2.ComponentDefinition.Parameters.Item("MSparaX").Value = Me.MSparaX


            Doc2.ComponentDefinition.Parameters.Item("SD").Value = Me.SD


            Doc2.ComponentDefinition.Parameters.Item("SL").Value = Me.SL

            Doc2.ComponentDefinition.Parameters.Item("SSpara").Value = Me.SSpara


            Doc2.ComponentDefinition.Parameters.Item("SUhelSpary").Value = Me.SUhelSpary


            Doc2.ComponentDefinition.Parameters.Item("S_Z").Value = Me.S_Z


            Doc2.ComponentDefinition.Parameters.Item("S_Y").Value = Me.S_Y

            Doc2.ComponentDefinition.Parameters.Item("SUhelTrubkyX").Value = Me.SUhelTrubkyX

            Doc2.ComponentDefinition.Parameters.Item("SUhelTrubkyZ").Value = Me.SUhelTrubkyZ

            If TextBox8.Text <> "" Then
                Doc2.ComponentDefinition.Parameters.Item("TL_").Value = TextBox8.Text / 10
            Else
                Doc2.ComponentDefinition.Parameters.Item("TL_").Value = 0.01

            End If


            SetMaterial(Doc2)
            Doc2.Update()


            IsoView()

            MsgBox(My.Settings.Msg_06)

            TargetPath = VB.Left(AsmDoc.FullDocumentName, Len(AsmDoc.FullDocumentName) - 4) & "\"

            If SavePartTo(Doc2, TargetPath, 2, True) = False Then Exit Sub

            PasteCompToAsm(Doc2, NewAsmDoc)
            ' As in the other handlers, this assumes the first part already occupies occurrence 1.
            NewAsmDoc.ComponentDefinition.Occurrences.Item(2).Grounded = True
            Doc2.Close(False)

            MsgBox(My.Settings.Msg_07)

            TargetPath = VB.Left(AsmDoc.FullDocumentName, Len(AsmDoc.FullDocumentName) - 4) & "\"

            ' The subassembly is saved into the same folder as its parts, and a failure leaves it
            ' open.
            If SaveAsmTo(NewAsmDoc, TargetPath, 0, True) = False Then Exit Sub

            PasteCompToAsm(NewAsmDoc, AsmDoc)

            NewAsmDoc.Close(False)

        End If

        ' Reached only when every save succeeded or the active document was not an assembly.
        If CheckBox2.Checked = True Then Me.Close()

    End Sub

    ''' <summary>
    ''' Writes MA_/MB_ and MSparaX, uses SA_ and SB_ where the other handlers use SD and SL, adds
    ''' SSparaX and leaves SUhelSpary unset; otherwise the sequence matches Button1_Click.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        If LegalEnvironment() = False Then Exit Sub

        Dim ActiveDoc As Inventor.Document : ActiveDoc = ThisApplication.ActiveDocument

        If ActiveDoc.Type <> ObjectTypeEnum.kAssemblyDocumentObject Then
            MsgBox(My.Settings.Msg_04)
        Else

            UpdateParams(sender)

            Dim AsmDoc As AssemblyDocument = ThisApplication.ActiveDocument
            ThisApplication.Documents.Add(DocumentTypeEnum.kAssemblyDocumentObject)
            Dim NewAsmDoc As AssemblyDocument = ThisApplication.ActiveDocument
            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, TemplateFile)
            Dim Doc1 As PartDocument = ThisApplication.ActiveDocument


            Doc1.ComponentDefinition.Parameters("MA_").Value = MA
            Doc1.ComponentDefinition.Parameters("MB_").Value = MB
            Doc1.ComponentDefinition.Parameters.Item("ML").Value = Me.ML

            Doc1.ComponentDefinition.Parameters.Item("MSpara").Value = Me.MSpara
            Doc1.ComponentDefinition.Parameters.Item("MSparaX").Value = Me.MSparaX


            ' Templates used with this button need SA_, SB_ and SSparaX, and are not asked for SD,
            ' SL or SUhelSpary.
            Doc1.ComponentDefinition.Parameters.Item("SA_").Value = Me.SA

            Doc1.ComponentDefinition.Parameters.Item("SB_").Value = Me.SB

            Doc1.ComponentDefinition.Parameters.Item("SSpara").Value = Me.SSpara
            Doc1.ComponentDefinition.Parameters.Item("SSparaX").Value = Me.SSparaX


            Doc1.ComponentDefinition.Parameters.Item("S_Z").Value = Me.S_Z


            Doc1.ComponentDefinition.Parameters.Item("S_Y").Value = Me.S_Y

            Doc1.ComponentDefinition.Parameters.Item("SUhelTrubkyX").Value = Me.SUhelTrubkyX

            Doc1.ComponentDefinition.Parameters.Item("SUhelTrubkyZ").Value = Me.SUhelTrubkyZ

            If TextBox8.Text <> "" Then
                Doc1.ComponentDefinition.Parameters.Item("TL_").Value = TextBox8.Text / 10
            Else
                Doc1.ComponentDefinition.Parameters.Item("TL_").Value = 0.01

            End If

            SetMaterial(Doc1)
            Doc1.Update()


            IsoView()

            MsgBox(My.Settings.Msg_05)


            Dim TargetPath As String = VB.Left(AsmDoc.FullDocumentName, Len(AsmDoc.FullDocumentName) - 4) & "\"

            If SavePartTo(Doc1, TargetPath, 1, True) = False Then Exit Sub

            PasteCompToAsm(Doc1, NewAsmDoc)
            NewAsmDoc.ComponentDefinition.Occurrences.Item(1).Grounded = True
            Doc1.Close(False)

            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, STemplateFile) ' creating and setting the doc 2
            Dim Doc2 As PartDocument = ThisApplication.ActiveDocument

            ' Doc2 receives exactly the set written to Doc1, so both parts are built from the same
            ' values.
            Doc2.ComponentDefinition.Parameters("MA_").Value = MA
            Doc2.ComponentDefinition.Parameters("MB_").Value = MB
            Doc2.ComponentDefinition.Parameters.Item("ML").Value = Me.ML

            Doc2.ComponentDefinition.Parameters.Item("MSpara").Value = Me.MSpara
            Doc2.ComponentDefinition.Parameters.Item("MSparaX").Value = Me.MSparaX

            Doc2.ComponentDefinition.Parameters.Item("SA_").Value = Me.SA

            Doc2.ComponentDefinition.Parameters.Item("SB_").Value = Me.SB

            Doc2.ComponentDefinition.Parameters.Item("SSpara").Value = Me.SSpara
            Doc2.ComponentDefinition.Parameters.Item("SSparaX").Value = Me.SSparaX


            Doc2.ComponentDefinition.Parameters.Item("S_Z").Value = Me.S_Z


            Doc2.ComponentDefinition.Parameters.Item("S_Y").Value = Me.S_Y

            Doc2.ComponentDefinition.Parameters.Item("SUhelTrubkyX").Value = Me.SUhelTrubkyX

            Doc2.ComponentDefinition.Parameters.Item("SUhelTrubkyZ").Value = Me.SUhelTrubkyZ

            If TextBox8.Text <> "" Then
                Doc2.ComponentDefinition.Parameters.Item("TL_").Value = TextBox8.Text / 10
            Else
                Doc2.ComponentDefinition.Parameters.Item("TL_").Value = 0.01

            End If

            SetMaterial(Doc2)
            Doc2.Update()

            IsoView()

            MsgBox(My.Settings.Msg_06)


            TargetPath = VB.Left(AsmDoc.FullDocumentName, Len(AsmDoc.FullDocumentName) - 4) & "\"

            ' A failed save here leaves NewAsmDoc open with only the first part placed in it.
            If SavePartTo(Doc2, TargetPath, 2, True) = False Then Exit Sub

            PasteCompToAsm(Doc2, NewAsmDoc)
            NewAsmDoc.ComponentDefinition.Occurrences.Item(2).Grounded = True
            Doc2.Close(False)

            MsgBox(My.Settings.Msg_07)

            TargetPath = VB.Left(AsmDoc.FullDocumentName, Len(AsmDoc.FullDocumentName) - 4) & "\"

            If SaveAsmTo(NewAsmDoc, TargetPath, 0, True) = False Then Exit Sub

            ' Places the saved subassembly into the assembly captured at the start of the handler.
            PasteCompToAsm(NewAsmDoc, AsmDoc)

            NewAsmDoc.Close(False)

        End If

        ' As in the other handlers, the form closes only when CheckBox2 is ticked and no step
        ' ended the run early.
        If CheckBox2.Checked = True Then Me.Close()

    End Sub

End Class
