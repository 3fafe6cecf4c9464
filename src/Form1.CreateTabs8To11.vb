' Builds a new sub-assembly of template-driven parts inside the assembly currently open in
' Inventor, with one handler per button. Every handler follows the same path: check the
' environment, require an active assembly, refresh the form values with UpdateParams, and open a
' new empty assembly. Then, for each part, it opens the part template, pushes form values into
' named model parameters, applies material, updates the part and saves it into a folder named
' after the active assembly before placing it in the new assembly. Last, the new assembly is saved
' and placed into the original one. Each step reads ThisApplication.ActiveDocument right after
' Documents.Add, so the code depends on a newly added visible document becoming the active one.
Imports Inventor

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a chain of PocetSegmentu parts from one template. Each part is told its own position
    ''' PoradiSegmentu and a share of the total angle SevrenyUhel, and each part after the first is
    ''' joined to the previous one with VazbeniSegmentuKolene.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' When LegalEnvironment returns False the handler returns before any document is touched,
        ' and so also skips the CheckBox2 close at the end.
        If LegalEnvironment() = False Then Exit Sub

        ' The active document must be an assembly because its path names the output folder and the
        ' finished sub-assembly is inserted into it at the end.
        If ThisApplication.ActiveDocument.Type <> Inventor.ObjectTypeEnum.kAssemblyDocumentObject Then
            MsgBox(My.Settings.Msg_04, MsgBoxStyle.OkOnly)
        Else
            ' Runs before any shared form value such as PocetSegmentu, SevrenyUhel or the
            ' diameters is read below.
            UpdateParams(sender)

            Dim UhelSegmentu As Double
            ' A single segment is refused before anything is created. The general formula would divide
            ' by zero. Zero or fewer segments fall to Case Else, skip the loop and save an assembly with no parts.
            Select Case PocetSegmentu
                Case 1
                    MsgBox(My.Settings.Msg_15, MsgBoxStyle.OkOnly)
                    Exit Sub
                Case 2
                    ' With two segments each part takes the whole angle, e.g. SevrenyUhel 90 gives
                    ' 90 for both parts.
                    UhelSegmentu = SevrenyUhel
                Case Else
                    ' The total is divided by the number of gaps between segments: SevrenyUhel 90
                    ' with PocetSegmentu 4 gives 90 / 3 = 30 per segment.
                    UhelSegmentu = SevrenyUhel / (PocetSegmentu - 1)
            End Select

            ' Captured before Documents.Add, because adding a visible document makes it the active
            ' one and this reference could not be read back afterwards.
            Dim oActiveDoc As AssemblyDocument = ThisApplication.ActiveDocument
            ThisApplication.Documents.Add(Inventor.DocumentTypeEnum.kAssemblyDocumentObject, "", True)
            Dim ASMDoc As AssemblyDocument = ThisApplication.ActiveDocument

            ' Cnt runs 1, 2, … PocetSegmentu and is used three ways: as the part's PoradiSegmentu
            ' value, as the part number passed to SavePartTo and as the index passed to
            ' VazbeniSegmentuKolene.
            For Cnt As Double = 1 To PocetSegmentu
                ' The message blocks before every segment, so the user confirms once per part.
                MsgBox(My.Settings.Msg_08, MsgBoxStyle.OkOnly)
                ThisApplication.Documents.Add(Inventor.DocumentTypeEnum.kPartDocumentObject, TemplateFile, True)
                Dim PartDoc As PartDocument = ThisApplication.ActiveDocument
                ' Every parameter name written here must exist in TemplateFile; UhelSegmentu is
                ' the per-segment angle computed above, and the segment count goes along in
                ' PocetSegmentu.
                PartDoc.ComponentDefinition.Parameters("VstupniPrumer").Value = PocatecniPrumer
                PartDoc.ComponentDefinition.Parameters("VystupniPrumer").Value = KoncovyPrumer
                PartDoc.ComponentDefinition.Parameters("UhelSegmentu").Value = UhelSegmentu
                PartDoc.ComponentDefinition.Parameters("Radius").Value = Radius
                PartDoc.ComponentDefinition.Parameters("MSpara").Value = MSpara
                PartDoc.ComponentDefinition.Parameters("PoradiSegmentu").Value = Cnt
                PartDoc.ComponentDefinition.Parameters("PocetSegmentu").Value = PocetSegmentu

                ' *** TL *** Povrcholova rovina
                If TextBox8.Text <> "" Then
                    ' VB converts the text to a number implicitly, e.g. "5" gives 0.5; text that
                    ' is not numeric throws here, while the part document is already open.
                    PartDoc.ComponentDefinition.Parameters("TL_").Value = TextBox8.Text / 10
                Else
                    PartDoc.ComponentDefinition.Parameters("TL_").Value = 0.01 ' 1.0 mm
                End If

                SetMaterial(PartDoc)
                PartDoc.Update()
                IsoView()

                Dim FName As String
                ' Drops the last four characters of the active assembly path (its extension) and
                ' adds a backslash, e.g. C:\work\Frame.iam becomes C:\work\Frame\.
                FName = Strings.Left(oActiveDoc.FullDocumentName, Len(oActiveDoc.FullDocumentName) - 4) + "\"

                ' On a failed save the handler returns with this part and the new assembly still
                ' open and unsaved; parts saved in earlier passes stay on disk.
                If SavePartTo(PartDoc, FName, Cnt, True) <> True Then Exit Sub
                PasteCompToAsm(PartDoc, ASMDoc)
                ' The first segment has nothing to attach to, so constraints start with the
                ' second, which is linked to the one placed before it.
                If Cnt <> 1 Then VazbeniSegmentuKolene(Cnt, ASMDoc)

                ' Zavri strojirenskou soucast
                PartDoc.Close(SkipSave:=False)
            Next

            MsgBox(My.Settings.Msg_07, MsgBoxStyle.OkOnly)
            Dim FName1 As String
            FName1 = Strings.Left(oActiveDoc.FullDocumentName, Len(oActiveDoc.FullDocumentName) - 4) + "\"

            ' The sub-assembly is saved as number 0 into the same folder as its parts, and only
            ' then placed into the original assembly.
            If SaveAsmTo(ASMDoc, FName1, 0, True) <> True Then Exit Sub
            ' Places the saved sub-assembly into the assembly that was active when the button was
            ' pressed.
            PasteCompToAsm(ASMDoc, oActiveDoc)

            ' Zavri sestavu
            ASMDoc.Close(SkipSave:=False)
        End If

        ' Also runs after the wrong-document message, but not after any early Exit Sub.
        If CheckBox2.Checked = True Then Close()
    End Sub

    ''' <summary>
    ''' Builds one part from the template and places it six times, rotated in 60-degree steps about
    ''' the Z axis through the origin, so the copies cover a full turn.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If LegalEnvironment() = False Then Exit Sub

        If ThisApplication.ActiveDocument.Type <> Inventor.ObjectTypeEnum.kAssemblyDocumentObject Then
            MsgBox(My.Settings.Msg_04, MsgBoxStyle.OkOnly)
        Else
            UpdateParams(sender)

            Dim oActiveDoc As AssemblyDocument = ThisApplication.ActiveDocument

            ' Vytvoreni nove sestavy
            ThisApplication.Documents.Add(Inventor.DocumentTypeEnum.kAssemblyDocumentObject, "", True)
            Dim ASMDoc As AssemblyDocument = ThisApplication.ActiveDocument

            ' One part document serves all six occurrences, so it is given its parameters, saved,
            ' and then referenced by file name.
            ThisApplication.Documents.Add(Inventor.DocumentTypeEnum.kPartDocumentObject, TemplateFile, True)
            Dim PartDoc As PartDocument = ThisApplication.ActiveDocument
            PartDoc.ComponentDefinition.Parameters("PRUMER").Value = MD1
            PartDoc.ComponentDefinition.Parameters("VNEJSI_ROZMER").Value = MA
            PartDoc.ComponentDefinition.Parameters("VYSKA").Value = ML
            PartDoc.ComponentDefinition.Parameters("IndexSegmentu").Value = 1

            ' *** TL *** Povrcholova rovina
            If TextBox8.Text <> "" Then
                PartDoc.ComponentDefinition.Parameters("TL_").Value = TextBox8.Text / 10
            Else
                PartDoc.ComponentDefinition.Parameters("TL_").Value = 0.01 ' 1.0 mm
            End If

            SetMaterial(PartDoc)


            PartDoc.Update()
            IsoView()

            MsgBox(My.Settings.Msg_09, MsgBoxStyle.OkOnly)
            Dim FName As String
            FName = Strings.Left(oActiveDoc.FullDocumentName, Len(oActiveDoc.FullDocumentName) - 4) + "\"

            ' The part must be on disk before the loop, because Occurrences.Add below places it by
            ' its saved FullDocumentName.
            If SavePartTo(PartDoc, FName, 1, True) <> True Then ' napevno 1 pro cislo dilu
                Exit Sub
            End If

            For Cnt As Byte = 1 To 6 ' pro 6ti segmenty 
                Dim oMat As Inventor.Matrix = ThisApplication.TransientGeometry.CreateMatrix
                Dim oVect As Inventor.Vector = ThisApplication.TransientGeometry.CreateVector(0, 0, 1)
                Dim oPoint As Inventor.Point = ThisApplication.TransientGeometry.CreatePoint(0, 0, 0)
                ' The angle in radians is Cnt·60/180·π: Cnt 1 gives π/3 (60°), and Cnt 6 gives 2π,
                ' the same pose as 0°.
                oMat.SetToRotation((Cnt * 60 / 180 * Math.PI), oVect, oPoint)
                ' Each pass adds a new occurrence of the same saved file, with the rotation matrix
                ' as its placement.
                ASMDoc.ComponentDefinition.Occurrences.Add(PartDoc.FullDocumentName, oMat)
                ' Only the first occurrence is grounded; the same assignment repeats on each pass.
                ASMDoc.ComponentDefinition.Occurrences.Item(1).Grounded = True
                PartDoc.Close(SkipSave:=False)
            Next

            MsgBox(My.Settings.Msg_07, MsgBoxStyle.OkOnly)
            ' Recomputes the same folder as before the loop, since oActiveDoc has not changed.
            FName = Strings.Left(oActiveDoc.FullDocumentName, Len(oActiveDoc.FullDocumentName) - 4) + "\"

            If SaveAsmTo(ASMDoc, FName, 0, True) <> True Then Exit Sub
            PasteCompToAsm(ASMDoc, oActiveDoc)

            ' Zavri sestavu
            ASMDoc.Close(SkipSave:=False)
        End If

        If CheckBox2.Checked = True Then Close()
    End Sub

    ''' <summary>
    ''' Builds three different parts from TemplateFile, STemplateFile and TTemplateFile and puts
    ''' them all into the new assembly, grounded in place. Each template receives the same full set
    ''' of parameters, so each must define every name written here.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If LegalEnvironment() = False Then Exit Sub

        If ThisApplication.ActiveDocument.Type <> Inventor.ObjectTypeEnum.kAssemblyDocumentObject Then
            MsgBox(My.Settings.Msg_04, MsgBoxStyle.OkOnly)
        Else
            UpdateParams(sender)

            Dim oActiveDoc As AssemblyDocument = ThisApplication.ActiveDocument
            ThisApplication.Documents.Add(Inventor.DocumentTypeEnum.kAssemblyDocumentObject, "", True)
            Dim ASMDoc As AssemblyDocument = ThisApplication.ActiveDocument
            ThisApplication.Documents.Add(Inventor.DocumentTypeEnum.kPartDocumentObject, TemplateFile, True)
            Dim PartDoc As PartDocument = ThisApplication.ActiveDocument

            PartDoc.ComponentDefinition.Parameters("MD").Value = MD1
            PartDoc.ComponentDefinition.Parameters("ML").Value = ML
            PartDoc.ComponentDefinition.Parameters("MSpara").Value = MSpara
            PartDoc.ComponentDefinition.Parameters("MUhelSpary").Value = MUhelSpary

            PartDoc.ComponentDefinition.Parameters("SL").Value = SL
            PartDoc.ComponentDefinition.Parameters("SSpara").Value = SSpara
            PartDoc.ComponentDefinition.Parameters("SUhelSpary").Value = SUhelSpary

            ' The template parameter SUhel takes the field SUhelTrubkyZ, not a field of its own
            ' name.
            PartDoc.ComponentDefinition.Parameters("SUhel").Value = SUhelTrubkyZ

            PartDoc.ComponentDefinition.Parameters("TL").Value = TL
            PartDoc.ComponentDefinition.Parameters("TSpara").Value = TSpara
            PartDoc.ComponentDefinition.Parameters("TUhelSpary").Value = TUhelSpary
            ' TUhel likewise takes TUhelTrubkyZ.
            PartDoc.ComponentDefinition.Parameters("TUhel").Value = TUhelTrubkyZ

            ' *** TL *** Povrcholova rovina
            If TextBox8.Text <> "" Then
                PartDoc.ComponentDefinition.Parameters("TL_").Value = TextBox8.Text / 10
            Else
                PartDoc.ComponentDefinition.Parameters("TL_").Value = 0.01 ' 1.0 mm
            End If

            SetMaterial(PartDoc)


            PartDoc.Update()
            IsoView()

            MsgBox(My.Settings.Msg_10, MsgBoxStyle.OkOnly)
            Dim FName As String
            FName = Strings.Left(oActiveDoc.FullDocumentName, Len(oActiveDoc.FullDocumentName) - 4) + "\"

            ' Part numbers 1, 2 and 3 are fixed per template, so the file numbering follows
            ' template order rather than a counter.
            If SavePartTo(PartDoc, FName, 1, True) <> True Then ' napevno 1 pro cislo dilu
                Exit Sub
            End If
            PasteCompToAsm(PartDoc, ASMDoc)
            ' Index 1 is this part only because the new assembly was empty; grounding by index
            ' depends on inserting the three parts in exactly this order.
            ASMDoc.ComponentDefinition.Occurrences.Item(1).Grounded = True ' upevni dil do sestavy
            PartDoc.Close(SkipSave:=False)
            ' The previous part was closed first, and the new STemplateFile document becomes the
            ' active one that the next statement reads.
            ThisApplication.Documents.Add(Inventor.DocumentTypeEnum.kPartDocumentObject, STemplateFile, True)



            Dim SPartDoc As PartDocument = ThisApplication.ActiveDocument

            SPartDoc.ComponentDefinition.Parameters("MD").Value = MD1
            SPartDoc.ComponentDefinition.Parameters("ML").Value = ML
            SPartDoc.ComponentDefinition.Parameters("MSpara").Value = MSpara
            SPartDoc.ComponentDefinition.Parameters("MUhelSpary").Value = MUhelSpary

            SPartDoc.ComponentDefinition.Parameters("SL").Value = SL
            SPartDoc.ComponentDefinition.Parameters("SSpara").Value = SSpara
            SPartDoc.ComponentDefinition.Parameters("SUhelSpary").Value = SUhelSpary

            SPartDoc.ComponentDefinition.Parameters("SUhel").Value = SUhelTrubkyZ

            SPartDoc.ComponentDefinition.Parameters("TL").Value = TL
            SPartDoc.ComponentDefinition.Parameters("TSpara").Value = TSpara
            SPartDoc.ComponentDefinition.Parameters("TUhelSpary").Value = TUhelSpary
            SPartDoc.ComponentDefinition.Parameters("TUhel").Value = TUhelTrubkyZ

            ' *** TL *** Povrcholova rovina
            If TextBox8.Text <> "" Then
                SPartDoc.ComponentDefinition.Parameters("TL_").Value = TextBox8.Text / 10
            Else
                SPartDoc.ComponentDefinition.Parameters("TL_").Value = 0.01 ' 1.0 mm
            End If

            SetMaterial(SPartDoc)


            SPartDoc.Update()
            IsoView()

            MsgBox(My.Settings.Msg_11, MsgBoxStyle.OkOnly)

            FName = Strings.Left(oActiveDoc.FullDocumentName, Len(oActiveDoc.FullDocumentName) - 4) + "\"

            If SavePartTo(SPartDoc, FName, 2, True) <> True Then ' napevno 2 pro cislo dilu
                Exit Sub
            End If
            PasteCompToAsm(SPartDoc, ASMDoc)
            ' Second inserted part, so occurrence 2.
            ASMDoc.ComponentDefinition.Occurrences.Item(2).Grounded = True ' upevni dil do sestavy
            SPartDoc.Close(SkipSave:=False)
            ThisApplication.Documents.Add(Inventor.DocumentTypeEnum.kPartDocumentObject, TTemplateFile, True)
            Dim TPartDoc As PartDocument = ThisApplication.ActiveDocument

            TPartDoc.ComponentDefinition.Parameters("MD").Value = MD1
            TPartDoc.ComponentDefinition.Parameters("ML").Value = ML
            TPartDoc.ComponentDefinition.Parameters("MSpara").Value = MSpara
            TPartDoc.ComponentDefinition.Parameters("MUhelSpary").Value = MUhelSpary

            TPartDoc.ComponentDefinition.Parameters("SL").Value = SL
            TPartDoc.ComponentDefinition.Parameters("SSpara").Value = SSpara
            TPartDoc.ComponentDefinition.Parameters("SUhelSpary").Value = SUhelSpary

            TPartDoc.ComponentDefinition.Parameters("SUhel").Value = SUhelTrubkyZ

            TPartDoc.ComponentDefinition.Parameters("TL").Value = TL
            TPartDoc.ComponentDefinition.Parameters("TSpara").Value = TSpara
            TPartDoc.ComponentDefinition.Parameters("TUhelSpary").Value = TUhelSpary
            TPartDoc.ComponentDefinition.Parameters("TUhel").Value = TUhelTrubkyZ
            ' *** TL *** Povrcholova rovina
            If TextBox8.Text <> "" Then
                TPartDoc.ComponentDefinition.Parameters("TL_").Value = TextBox8.Text / 10
            Else
                TPartDoc.ComponentDefinition.Parameters("TL_").Value = 0.01 ' 1.0 mm
            End If

            SetMaterial(TPartDoc)

            TPartDoc.Update()
            IsoView()

            MsgBox(My.Settings.Msg_12, MsgBoxStyle.OkOnly)

            FName = Strings.Left(oActiveDoc.FullDocumentName, Len(oActiveDoc.FullDocumentName) - 4) + "\"

            If SavePartTo(TPartDoc, FName, 3, True) <> True Then ' napevno 3 pro cislo dilu
                Exit Sub
            End If
            PasteCompToAsm(TPartDoc, ASMDoc)
            ' Third inserted part, so occurrence 3.
            ASMDoc.ComponentDefinition.Occurrences.Item(3).Grounded = True ' upevni dil do sestavy
            TPartDoc.Close(SkipSave:=False)

            ' ############  2. SESTAVA   #############
            FName = Strings.Left(oActiveDoc.FullDocumentName, Len(oActiveDoc.FullDocumentName) - 4) + "\"
            ' Unlike the other handlers, this one shows no message before the sub-assembly is
            ' saved.
            If SaveAsmTo(ASMDoc, FName, 0, True) <> True Then Exit Sub
            PasteCompToAsm(ASMDoc, oActiveDoc)

            ' Zavri sestavu
            ASMDoc.Close(SkipSave:=False)
        End If

        If CheckBox2.Checked = True Then Close()
    End Sub

    ''' <summary>
    ''' Builds two parts from TemplateFile and STemplateFile, gives each the same parameter set,
    ''' grounds both in a new assembly and places that assembly into the active one.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If LegalEnvironment() = False Then Exit Sub

        If ThisApplication.ActiveDocument.Type <> Inventor.ObjectTypeEnum.kAssemblyDocumentObject Then
            MsgBox(My.Settings.Msg_04, MsgBoxStyle.OkOnly)
        Else
            UpdateParams(sender)
            Dim oActiveDoc As AssemblyDocument = ThisApplication.ActiveDocument
            ThisApplication.Documents.Add(DocumentTypeEnum.kAssemblyDocumentObject, "", True)

            Dim ASMDoc As AssemblyDocument = ThisApplication.ActiveDocument

            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, TemplateFile, True)
            Dim PartDoc As PartDocument = ThisApplication.ActiveDocument

            ' These templates call the diameter parameter MD1 and also take SA, SB and the X and Z
            ' pipe angles, so they use a different parameter set from Button13's templates.
            PartDoc.ComponentDefinition.Parameters("MD1").Value = MD1
            PartDoc.ComponentDefinition.Parameters("ML").Value = ML
            PartDoc.ComponentDefinition.Parameters("MSpara").Value = MSpara
            PartDoc.ComponentDefinition.Parameters("MUhelSpary").Value = MUhelSpary

            ' Field SA goes to template parameter SA_ and SB to SB_; the trailing underscore is
            ' part of the template's parameter names.
            PartDoc.ComponentDefinition.Parameters("SA_").Value = SA
            PartDoc.ComponentDefinition.Parameters("SB_").Value = SB

            PartDoc.ComponentDefinition.Parameters("SL").Value = SL
            PartDoc.ComponentDefinition.Parameters("SSpara").Value = SSpara
            PartDoc.ComponentDefinition.Parameters("SSparaX").Value = SSparaX

            PartDoc.ComponentDefinition.Parameters("S_Z").Value = S_Z
            PartDoc.ComponentDefinition.Parameters("S_Y").Value = S_Y

            PartDoc.ComponentDefinition.Parameters("SUhelTrubkyX").Value = SUhelTrubkyX
            PartDoc.ComponentDefinition.Parameters("SUhelTrubkyZ").Value = SUhelTrubkyZ

            ' *** TL *** Povrcholova rovina
            If TextBox8.Text <> "" Then
                PartDoc.ComponentDefinition.Parameters("TL_").Value = TextBox8.Text / 10
            Else
                PartDoc.ComponentDefinition.Parameters("TL_").Value = 0.01 ' 1.0 mm
            End If

            SetMaterial(PartDoc)

            PartDoc.Update()
            IsoView()
            MsgBox(My.Settings.Msg_05, MsgBoxStyle.OkOnly)

            Dim FName As String
            FName = Strings.Left(oActiveDoc.FullDocumentName, Len(oActiveDoc.FullDocumentName) - 4) + "\"

            If SavePartTo(PartDoc, FName, 1, True) <> True Then ' napevno 1 pro cislo dilu
                Exit Sub
            End If
            PasteCompToAsm(PartDoc, ASMDoc)
            ' Grounding by index 1 relies on the new assembly having been empty before this part
            ' was placed.
            ASMDoc.ComponentDefinition.Occurrences.Item(1).Grounded = True ' upevni dil do sestavy
            PartDoc.Close(SkipSave:=False)

            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, STemplateFile, True)
            Dim SPartDoc As PartDocument = ThisApplication.ActiveDocument

            SPartDoc.ComponentDefinition.Parameters("MD1").Value = MD1
            SPartDoc.ComponentDefinition.Parameters("ML").Value = ML
            SPartDoc.ComponentDefinition.Parameters("MSpara").Value = MSpara
            SPartDoc.ComponentDefinition.Parameters("MUhelSpary").Value = MUhelSpary

            SPartDoc.ComponentDefinition.Parameters("SA_").Value = SA
            SPartDoc.ComponentDefinition.Parameters("SB_").Value = SB

            SPartDoc.ComponentDefinition.Parameters("SL").Value = SL
            SPartDoc.ComponentDefinition.Parameters("SSpara").Value = SSpara
            SPartDoc.ComponentDefinition.Parameters("SSparaX").Value = SSparaX

            SPartDoc.ComponentDefinition.Parameters("S_Z").Value = S_Z
            SPartDoc.ComponentDefinition.Parameters("S_Y").Value = S_Y

            SPartDoc.ComponentDefinition.Parameters("SUhelTrubkyX").Value = SUhelTrubkyX
            SPartDoc.ComponentDefinition.Parameters("SUhelTrubkyZ").Value = SUhelTrubkyZ

            ' *** TL *** Povrcholova rovina
            If TextBox8.Text <> "" Then
                SPartDoc.ComponentDefinition.Parameters("TL_").Value = TextBox8.Text / 10
            Else
                SPartDoc.ComponentDefinition.Parameters("TL_").Value = 0.01 ' 1.0 mm
            End If

            SetMaterial(SPartDoc)

            SPartDoc.Update()
            IsoView()
            MsgBox(My.Settings.Msg_06, MsgBoxStyle.OkOnly)

            FName = Strings.Left(oActiveDoc.FullDocumentName, Len(oActiveDoc.FullDocumentName) - 4) + "\"

            If SavePartTo(SPartDoc, FName, 2, True) <> True Then ' napevno 2 pro cislo dilu
                Exit Sub
            End If
            PasteCompToAsm(SPartDoc, ASMDoc)
            ' The second part placed, so occurrence 2.
            ASMDoc.ComponentDefinition.Occurrences.Item(2).Grounded = True ' upevni dil do sestavy
            SPartDoc.Close(SkipSave:=False)


            ' ############  2. SESTAVA   #############

            MsgBox(My.Settings.Msg_07, MsgBoxStyle.OkOnly)

            FName = Strings.Left(oActiveDoc.FullDocumentName, Len(oActiveDoc.FullDocumentName) - 4) + "\"

            ' Saved as number 0 like the other sub-assemblies, then placed into the original
            ' assembly.
            If SaveAsmTo(ASMDoc, FName, 0, True) <> True Then Exit Sub
            PasteCompToAsm(ASMDoc, oActiveDoc)

            ' Zavri sestavu
            ASMDoc.Close(SkipSave:=False)
        End If

        If CheckBox2.Checked = True Then Close()
    End Sub
End Class
