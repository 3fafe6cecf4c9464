' Builds an assembly from two template parts when Button27 is clicked, saves the parts and the
' assembly through save dialogs, and inserts the saved assembly into the assembly that was active.
' The same Form1 helpers name files from the prefix box, an optional zero-padded counter and the
' suffix box, place components at the identity matrix, chain occurrences with flush and mate
' constraints, assign a material and show an isometric view. The shared dimension fields feed the
' part parameters, and ResetParams zeroes them. Text boxes are written to the registry when the
' form closes and read back when it loads.
Imports Inventor
Imports System.Reflection
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps run in a fixed order: environment check, optional size warning, a check that an
    ''' assembly is active, then part 1 from TemplateFile, part 2 from STemplateFile, and the new
    ''' assembly last. Each part must be saved before it is inserted, because insertion reads the
    ''' saved file name. A False result from any save dialog ends the handler at that point.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        If LegalEnvironment() = False Then Exit Sub

        ' The text values are converted to numbers implicitly. For example, 300, 20 and 400 give
        ' 150+20=170 against 200, so no prompt appears, while 380 in the first box gives 210 and
        ' asks. Answering No cancels the whole build.
        If TextBox212.Text / 2 + TextBox213.Text >= TextBox223.Text / 2 Then
            If MsgBox(My.Settings("Msg_16"), MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        End If

        If ThisApplication.ActiveDocument.Type <> Inventor.ObjectTypeEnum.kAssemblyDocumentObject Then
            MsgBox(My.Settings("Msg_04"))
        Else
            ' Each sibling control of the button gets focus in turn, so any focus-change handlers
            ' have run before the dimension fields are read below.
            UpdateParams(sender)

            Dim docAssembly As AssemblyDocument
            Dim docDuctFormer As PartDocument
            Dim Path As String
            Dim docCurrentAssembly As AssemblyDocument

            ' The user's assembly is captured before Documents.Add changes ActiveDocument. It
            ' supplies the save folder and receives the finished subassembly at the end.
            docCurrentAssembly = ThisApplication.ActiveDocument

            ThisApplication.Documents.Add(DocumentTypeEnum.kAssemblyDocumentObject)
            docAssembly = ThisApplication.ActiveDocument
            ' The True argument opens the part visibly, so ActiveDocument then returns it and
            ' IsoView acts on its window.
            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, TemplateFile, True)
            docDuctFormer = ThisApplication.ActiveDocument

            ' The template must contain parameters with exactly these names. S_X takes the field
            ' S_Y.
            With docDuctFormer.ComponentDefinition.Parameters
                .Item("MD1").Value = MD1
                .Item("ML").Value = ML
                .Item("MSpara").Value = MSpara
                .Item("MUhelSpary").Value = MUhelSpary

                .Item("SD").Value = SD
                .Item("S_X").Value = S_Y
                .Item("SL").Value = SL
                .Item("SSpara").Value = SSpara
                If TextBox8.Text <> "" Then
                    ' The box value is divided by 10, so 15 becomes 1.5. An empty box gives the
                    ' fixed value 0.01.
                    .Item("TL_").Value = CDbl(TextBox8.Text) / 10
                Else
                    .Item("TL_").Value = 0.01
                End If

            End With

            SetMaterial(docDuctFormer)
            ' Recomputes the model with the new parameter values before it is shown and saved.
            docDuctFormer.Update()
            IsoView()
            MsgBox(My.Settings("Msg_05"))

            'Ulozeni dilu
            Path = Strings.Left(docCurrentAssembly.FullDocumentName, Len(docCurrentAssembly.FullDocumentName) - 4) & "\"
            ' The folder is the active assembly's full name minus its last four characters plus a
            ' backslash, so C:\Work\Duct.iam gives C:\Work\Duct\. Counter "1" becomes "001" with
            ' three digits when CheckBox1 is ticked.
            If Not SavePartTo(docDuctFormer, Path, "1") = True Then Exit Sub

            PasteCompToAsm(docDuctFormer, docAssembly)
            ' Item(1) is the part just added, since the new assembly held no occurrences before
            ' it.
            docAssembly.ComponentDefinition.Occurrences.Item(1).Grounded = True
            ' The occurrence refers to the saved file, so the part window can be closed once it is
            ' inserted.
            docDuctFormer.Close()

            'Pasovka - pro Square na Round
            ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, STemplateFile, True)
            ' The second part is built from STemplateFile with the same parameter values as the
            ' first.
            docDuctFormer = ThisApplication.ActiveDocument

            With docDuctFormer.ComponentDefinition.Parameters
                .Item("MD1").Value = MD1
                .Item("ML").Value = ML
                .Item("MSpara").Value = MSpara
                .Item("MUhelSpary").Value = MUhelSpary

                .Item("SD").Value = SD
                .Item("S_X").Value = S_Y
                .Item("SL").Value = SL
                .Item("SSpara").Value = SSpara
                If TextBox8.Text <> "" Then
                    .Item("TL_").Value = CDbl(TextBox8.Text) / 10
                Else
                    .Item("TL_").Value = 0.01
                End If
            End With

            SetMaterial(docDuctFormer)
            docDuctFormer.Update()
            IsoView()
            MsgBox(My.Settings("Msg_06"))

            'Ulozeni dilu
            Path = Strings.Left(docCurrentAssembly.FullDocumentName, Len(docCurrentAssembly.FullDocumentName) - 4) & "\"
            If Not SavePartTo(docDuctFormer, Path, "2") = True Then Exit Sub
            PasteCompToAsm(docDuctFormer, docAssembly)
            ' Item(2) is the second part, following insertion order.
            docAssembly.ComponentDefinition.Occurrences.Item(2).Grounded = True
            docDuctFormer.Close()

            MsgBox(My.Settings("Msg_07"))
            'Ulozeni ASM
            Path = Strings.Left(docCurrentAssembly.FullDocumentName, Len(docCurrentAssembly.FullDocumentName) - 4) & "\"
            ' The assembly is saved with counter "0", which places it before parts 1 and 2 in the
            ' numbered names.
            If Not SaveAsmTo(docAssembly, Path, "0") = True Then Exit Sub
            ' The saved assembly becomes a subassembly of the user's assembly at the origin, with
            ' no rotation.
            PasteCompToAsm(docAssembly, docCurrentAssembly)
            docAssembly.Close()
        End If

        ' This is reached after either branch, including when no assembly was active.
        If CheckBox2.Checked = True Then Close()
    End Sub

    ''' <summary>
    ''' The tab page on which the fields were last zeroed. It starts as Nothing, so the first call
    ''' always resets.
    ''' </summary>
    Private ResetTab As System.Windows.Forms.TabPage

    Private Sub ResetParams()
        ' Mono raises a tab page's Enter on every focus change inside it, not only when the tab is
        ' entered, so the values are reset only when another tab was entered since the last reset.
        If TabControl1.SelectedTab Is ResetTab Then Exit Sub
        ResetTab = TabControl1.SelectedTab
        ' Every shared dimension field is set to 0, so values entered on another tab do not carry
        ' into this one.
        MD1 = 0
        MD2 = 0
        ML = 0
        MSpara = 0
        MUhelSpary = 0
        M_X = 0
        M_Y = 0
        MA = 0
        MB = 0
        SD = 0
        SL = 0
        SSpara = 0
        S_Z = 0
        S_Y = 0
        TD = 0
        TL = 0
        TSpara = 0
        T_Z = 0
        T_Y = 0
    End Sub

    'Ulozeni dilu
    Public Function SavePartTo(ByVal oDoc As Document, ByVal strTargetPath As String, Optional ByVal FileCounter As String = "", Optional ByVal UseDotNETDialog As Boolean = True) As Boolean
        Dim NumberOfDigits As Integer
        Me.Hide()
        If UseDotNETDialog = True Then
            With Me.SaveFileDialog1
                .Filter = "Inventor Part Files (*.ipt)|*.ipt|All Files (*.*)|*.*"
                .FilterIndex = 1
                .Title = My.Settings.PartFileDia
                .InitialDirectory = strTargetPath
                .DefaultExt = ".ipt"
                NumberOfDigits = CInt(TextBox84.Text)
                If CheckBox1.Checked = True Then
                    .FileName = TextBox27.Text & CountFormat(FileCounter, NumberOfDigits) & TextBox28.Text
                Else
                    .FileName = TextBox27.Text & TextBox28.Text
                End If
                Select Case .ShowDialog
                    Case System.Windows.Forms.DialogResult.OK
                        ' False makes this a real Save As rather than a copy, so the document
                        ' takes the new name that PasteCompToAsm then reads.
                        oDoc.SaveAs(.FileName, False)
                        Return True
                    Case System.Windows.Forms.DialogResult.Cancel
                        ' The True argument skips the save prompt, so the unsaved part is
                        ' discarded.
                        oDoc.Close(True)
                        Return False
                End Select
            End With
        Else
            Dim oFileDlg As Inventor.FileDialog

            ThisApplication.CreateFileDialog(oFileDlg)

            oFileDlg.Filter = "Inventor Part Files (*.ipt)|*.ipt|All Files (*.*)|*.*"
            oFileDlg.FilterIndex = 1
            oFileDlg.DialogTitle = "Save sheet metal part"
            oFileDlg.InitialDirectory = strTargetPath

            NumberOfDigits = CInt(TextBox84.Text)
            If CheckBox1.Checked = True Then
                oFileDlg.FileName = TextBox27.Text & CountFormat(FileCounter, NumberOfDigits) & TextBox28.Text
            Else
                oFileDlg.FileName = TextBox27.Text & TextBox28.Text
            End If

            ' In the Inventor dialog branch, exceptions from the dialog or from SaveAs are shown
            ' in a message box and give False.
            Try
                oFileDlg.ShowSave()
                If oFileDlg.CancelError = False Then
                    oDoc.SaveAs(oFileDlg.FileName, False)
                    Return True
                End If
            Catch e As Exception
                MsgBox(e.Message)
                Return False
            End Try
        End If
    End Function

    ''' <summary>
    ''' Works the same way as SavePartTo but with an assembly filter and extension. In the Inventor
    ''' dialog branch, ShowSave runs outside the Try, and True is returned unless SaveAs throws.
    ''' </summary>
    Public Function SaveAsmTo(ByVal oDoc As Document, ByVal strTargetPath As String, Optional ByVal FileCounter As String = "", Optional ByVal UseDotNETDialog As Boolean = True) As Boolean
        Dim NumberOfDigits As Integer

        Me.Hide()
        If UseDotNETDialog = True Then
            With Me.SaveFileDialog1
                .Filter = "Inventor Assembly Files (*.iam)|*.iam|All Files (*.*)|*.*"
                .FilterIndex = 1
                .Title = My.Settings.ASMPileDia
                .InitialDirectory = strTargetPath
                .DefaultExt = ".iam"
                NumberOfDigits = CInt(TextBox84.Text)
                If CheckBox1.Checked = True Then
                    .FileName = TextBox27.Text & CountFormat(FileCounter, NumberOfDigits) & TextBox28.Text
                Else
                    .FileName = TextBox27.Text & TextBox28.Text
                End If
                Select Case .ShowDialog
                    Case System.Windows.Forms.DialogResult.OK
                        oDoc.SaveAs(.FileName, False)
                        Return True
                    Case System.Windows.Forms.DialogResult.Cancel
                        oDoc.Close(True)
                        Return False
                End Select
            End With
        Else
            Dim oFileDlg As Inventor.FileDialog

            ThisApplication.CreateFileDialog(oFileDlg)

            oFileDlg.Filter = "Inventor Assembly Files (*.iam)|*.iam|All Files (*.*)|*.*"
            oFileDlg.FilterIndex = 1
            oFileDlg.DialogTitle = My.Settings.ASMPileDia

            oFileDlg.InitialDirectory = strTargetPath
            NumberOfDigits = CInt(TextBox84.Text)
            If CheckBox1.Checked = True Then
                oFileDlg.FileName = TextBox27.Text & CountFormat(FileCounter, NumberOfDigits) & TextBox28.Text
            Else
                oFileDlg.FileName = TextBox27.Text & TextBox28.Text
            End If
            oFileDlg.ShowSave()

            Try
                If oFileDlg.CancelError = False Then
                    oDoc.SaveAs(oFileDlg.FileName, False)
                End If
                Return True
            Catch e As Exception
                MsgBox(e.Message)
                Return False
            End Try

        End If
    End Function

    'Vlozeni dilu do sestavy
    Public Sub PasteCompToAsm(ByVal oDoc As Document, ByVal oAsmDoc As AssemblyDocument)
        ' CreateMatrix returns an identity matrix, so each component lands at the assembly origin
        ' unrotated. The component is added from its full file name, so the document must already
        ' be saved.
        Dim oTG As TransientGeometry
        Dim oMatrix As Matrix

        oTG = ThisApplication.TransientGeometry
        oMatrix = oTG.CreateMatrix

        oAsmDoc.ComponentDefinition.Occurrences.Add(oDoc.FullDocumentName, oMatrix)
    End Sub

    Public Sub UpdateParams(ByVal oButton As Control)
        Dim oControl As Control
        For Each oControl In oButton.Parent.Controls
            oControl.Focus()
        Next
    End Sub

    Public Sub DebugMsg(ByVal strText As String)
        MsgBox(strText)
    End Sub

    'Vazby segmentu kolene
    Public Sub VazbeniSegmentuKolene(ByVal OccIndex As Byte, ByVal oAsm As AssemblyDocument)
        ' Joins occurrence OccIndex to the one before it, so OccIndex must be at least 2 in
        ' Inventor's 1-based Occurrences collection. Calling this for 2, 3, 4 and so on builds a
        ' chain.
        MateConstraintOfWorkPlanes(OccIndex, oAsm)
        MateConstraintOfWorkPlanes2(OccIndex, oAsm)
        MateConstraintOfWorkPoints(OccIndex, oAsm)
    End Sub

    ''' <summary>
    ''' Item(3) is the third work plane of each definition, which is XY in a part's default YZ, XZ,
    ''' XY order. Flush with offset 0 makes the two planes coplanar and facing the same way.
    ''' </summary>
    Public Sub MateConstraintOfWorkPlanes(ByVal OccIndex As Byte, ByVal oAsm As AssemblyDocument)
        'Nastaveni prostredi
        Dim oAsmCompDef As AssemblyComponentDefinition
        oAsmCompDef = oAsm.ComponentDefinition

        'Deklarace promennych
        Dim oOcc1 As ComponentOccurrence
        Dim oOcc2 As ComponentOccurrence
        Dim oWPL1 As WorkPlane
        Dim oWPL2 As WorkPlane
        Dim oWPLProxy1 As WorkPlaneProxy
        Dim oWPLProxy2 As WorkPlaneProxy

        'Definice pomocnych promennych
        oOcc1 = oAsmCompDef.Occurrences(OccIndex - 1)
        oOcc2 = oAsmCompDef.Occurrences(OccIndex)

        'Definice referencnich geometrii
        oWPL1 = oOcc1.Definition.WorkPlanes.Item(3)
        oWPL2 = oOcc2.Definition.WorkPlanes.Item(3)

        'Definice persistentnich geometrii
        oOcc1.CreateGeometryProxy(oWPL1, oWPLProxy1)
        oOcc2.CreateGeometryProxy(oWPL2, oWPLProxy2)

        'Vazby
        oAsmCompDef.Constraints.AddFlushConstraint(oWPLProxy1, oWPLProxy2, 0)
    End Sub

    ''' <summary>
    ''' The previous segment's WPl_2 is made flush with the next segment's WPl_1. Both part
    ''' definitions must contain work planes with these names.
    ''' </summary>
    Public Sub MateConstraintOfWorkPlanes2(ByVal OccIndex As Byte, ByVal oAsm As AssemblyDocument)
        'Nastaveni prostredi
        Dim oAsmCompDef As AssemblyComponentDefinition
        oAsmCompDef = oAsm.ComponentDefinition

        'Deklarace promennych
        Dim oOcc1 As ComponentOccurrence
        Dim oOcc2 As ComponentOccurrence
        Dim oWPL1 As WorkPlane
        Dim oWPL2 As WorkPlane
        Dim oWPLProxy1 As WorkPlaneProxy
        Dim oWPLProxy2 As WorkPlaneProxy

        'Definice pomocnych promennych
        oOcc1 = oAsmCompDef.Occurrences(OccIndex - 1)
        oOcc2 = oAsmCompDef.Occurrences(OccIndex)

        'Definice referencnich geometrii
        oWPL1 = oOcc1.Definition.WorkPlanes.Item("WPl_2")
        oWPL2 = oOcc2.Definition.WorkPlanes.Item("WPl_1")

        'Definice persistentnich geometrii
        oOcc1.CreateGeometryProxy(oWPL1, oWPLProxy1)
        oOcc2.CreateGeometryProxy(oWPL2, oWPLProxy2)

        'Vazby
        oAsmCompDef.Constraints.AddFlushConstraint(oWPLProxy1, oWPLProxy2, 0)

    End Sub


    ''' <summary>
    ''' A mate with offset 0 makes the previous segment's WPo_2 coincide with the next segment's
    ''' WPo_1, fixing the position that the two plane constraints leave free.
    ''' </summary>
    Public Sub MateConstraintOfWorkPoints(ByVal OccIndex As Byte, ByVal oAsm As AssemblyDocument)
        'Nastaveni prostredi
        Dim oAsmCompDef As AssemblyComponentDefinition
        oAsmCompDef = oAsm.ComponentDefinition

        'Deklarace promennych
        Dim oOcc1 As ComponentOccurrence
        Dim oOcc2 As ComponentOccurrence
        Dim oWPO1 As WorkPoint
        Dim oWPO2 As WorkPoint
        Dim oWPOProxy1 As WorkPointProxy
        Dim oWPOProxy2 As WorkPointProxy

        'Definice pomocnych promennych
        oOcc1 = oAsmCompDef.Occurrences(OccIndex - 1)
        oOcc2 = oAsmCompDef.Occurrences(OccIndex)

        'Definice referencnich geometrii
        oWPO1 = oOcc1.Definition.WorkPoints.Item("WPo_2")
        oWPO2 = oOcc2.Definition.WorkPoints.Item("WPo_1")

        'Definice persistentnich geometrii
        oOcc1.CreateGeometryProxy(oWPO1, oWPOProxy1)
        oOcc2.CreateGeometryProxy(oWPO2, oWPOProxy2)

        'Vazby
        oAsmCompDef.Constraints.AddMateConstraint(oWPOProxy1, oWPOProxy2, 0)
    End Sub

    'Volba materialu
    Public Sub SetMaterial(ByVal oPartDoc As PartDocument)
        ' ConvertToLocal copies the named library material into the part so it can be assigned.
        ' Any failure, such as no selection in ComboBox2 or an unknown name, is swallowed, and the
        ' template's material stays.
        Try
            oPartDoc.Materials.Item(ComboBox2.SelectedItem.ToString).ConvertToLocal()
            oPartDoc.ComponentDefinition.Material = oPartDoc.Materials.Item(ComboBox2.SelectedItem.ToString)
        Catch
        End Try
    End Sub

    'Formatovani cisla
    Public Function CountFormat(ByVal NumberAsText As String, ByVal intNumberLenght As Integer) As String
        Dim strTemp As String
        strTemp = ""
        For CF_i As Integer = 1 To intNumberLenght - Len(NumberAsText)
            strTemp &= "0"
        Next
        strTemp &= NumberAsText
        Return strTemp
    End Function

    'Nahled cele retezce FN
    Public Sub FNPreview()
        Dim NumberOfDigits As Integer
        Try
            NumberOfDigits = CInt(TextBox84.Text)
        Catch ex As Exception
            Exit Sub
        End Try

        If CheckBox1.Checked = True Then
            Label6.Text = TextBox27.Text & CountFormat("1", NumberOfDigits) & TextBox28.Text
        Else
            Label6.Text = TextBox27.Text & TextBox28.Text
        End If

    End Sub

    'Nastaveni Iso
    Public Sub IsoView()
        ' Acts on ActiveView, which is the window of the document most recently opened visibly.
        Dim oView As Inventor.View
        Dim oCamera As Camera

        oView = ThisApplication.ActiveView
        oCamera = oView.Camera

        oCamera.ViewOrientationType = ViewOrientationTypeEnum.kIsoTopRightViewOrientation
        ' Fit works on the camera's isometric orientation; Apply then shows both.
        oCamera.Fit()
        oCamera.Apply()
    End Sub

    'Ulozeni vsech Controls
    Public Sub AllControlsSave(ByVal ParentControl As Control, Optional ByVal FirstTime As Boolean = True)
        ' The settings file is emptied only on the top-level call, because recursive calls pass
        ' False. Its folder is made first where it is missing, as writing the file needs it.
        If FirstTime = True Then
            My.Computer.FileSystem.CreateDirectory("C:\Temp")
            My.Computer.FileSystem.WriteAllText("C:\Temp\SMP.set", "", False)
        End If

        Dim ceControl As Control
        Dim ctrlTextBox As System.Windows.Forms.TextBox
        ' Containers are searched recursively, and only leaf controls are stored. The CType throws
        ' for anything that is not a TextBox, so the Catch skips those controls. Values are keyed
        ' by control Name alone, so two text boxes with the same name on different tabs share one
        ' registry value.
        For Each ceControl In ParentControl.Controls
            If ceControl.HasChildren Then
                AllControlsSave(ceControl, False)
            Else
                Try
                    ctrlTextBox = CType(ceControl, System.Windows.Forms.TextBox)
                    Registry.SetValue(RegRoot & "\Settings", ceControl.Name, ceControl.Text)
                Catch
                End Try
            End If
        Next
    End Sub

    'Nacteni vsech Controls
    Public Sub AllControlsLoad(ByVal ParentControl As Control)
        ' Nothing is loaded unless the Settings key exists. A text box with no stored value
        ' receives the default "Nenalezeno", and a control that is not a TextBox is skipped by the
        ' Catch.
        If RegRootExist() = False Then Exit Sub
        Dim ceControl As Control
        Dim ctrlTextBox As System.Windows.Forms.TextBox
        For Each ceControl In ParentControl.Controls
            If ceControl.HasChildren Then
                AllControlsLoad(ceControl)
            Else
                Try
                    ctrlTextBox = CType(ceControl, System.Windows.Forms.TextBox)
                    ceControl.Text = Registry.GetValue(RegRoot & "\Settings", ceControl.Name, "Nenalezeno")
                Catch
                End Try
            End If
        Next
    End Sub

    Private Function RegRootExist() As Boolean
        Try
            ' OpenSubKey gives Nothing when the key is missing (GetValue cannot tell: Mono returns its
            ' default for a missing key as for a missing value). RegRoot lies under HKEY_LOCAL_MACHINE.
            Using oKey As RegistryKey = Registry.LocalMachine.OpenSubKey(Mid(RegRoot, Len("HKEY_LOCAL_MACHINE\") + 1) & "\Settings")
                Return oKey IsNot Nothing
            End Using
        Catch
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Only the text before the first space is kept, so "12.5 mm" becomes "12.5". If CDbl throws
    ''' under the current culture, the dot is replaced by a comma and the conversion is tried again.
    ''' A second failure throws to the caller.
    ''' </summary>
    Public Function CStrExprToDouble(ByVal Expression As String) As Double
        Dim ExprAsString As String
        Dim ReturnString As String
        Dim ExprAsChar As Char
        ReturnString = ""
        ExprAsString = Expression
        For Each ExprAsChar In ExprAsString
            If CStr(ExprAsChar) = " " Then Exit For
            ReturnString &= ExprAsChar
        Next

        Try
            Return CDbl(ReturnString)
        Catch
            Return CDbl(ReturnString.Replace(".", ","))
        End Try
    End Function

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' The Catch covers the case where FormClosing has already closed the template.
            oGeneralTemplate.Close()
        Catch
        End Try
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' All three steps share one Try, so a failure in one of them skips the steps after it.
        Try
            My.Settings.Save()
            AllControlsSave(TabControl1)
            oGeneralTemplate.Close()
        Catch

        End Try
    End Sub

    'Funkce
    Private Function SMP_AlfaZ(ByVal MD As Double, ByVal SD As Double, ByVal SH As Double, ByVal SX As Double) As Double
        Dim alfa1 As Double
        Dim alfa2 As Double
        Dim AlfaZ As Double
        Dim AlfaXS As Double
        Dim AB As Double
        Dim AlfaZb As Double
        alfa1 = Math.Atan(SX / SH)
        AlfaXS = MD / 2 * Math.Cos(alfa1)
        AB = MD / 2 * Math.Sin(alfa1)
        alfa2 = SH / Math.Cos(alfa1)
        AlfaZ = AB + alfa2
        AlfaZb = Math.Atan(AlfaZ / (AlfaXS - SD / 2))

        SMP_AlfaZ = AlfaZb + alfa1

    End Function

    ''' <summary>
    ''' Steps match SMP_AlfaZ. With the same inputs, BN=100·tan(1.107)=200 and NC=100.
    ''' OC=100/sin(0.4636)=223.6, CP=100/sin(1.107)=111.8, and the result is 111.8. That equals the
    ''' straight distance from radius 100 to radius 50 across height 100.
    ''' </summary>
    Public Function SMP_DelkaPovrsky(ByVal MD As Double, ByVal SD As Double, ByVal SH As Double, ByVal SX As Double) As Double
        Dim alfa1 As Double
        Dim alfa2 As Double
        Dim AlfaZ As Double
        Dim AlfaXS As Double
        Dim AB As Double
        Dim AlfaZb As Double
        Dim BN As Double
        Dim NC As Double
        Dim OC As Double
        Dim CP As Double


        alfa1 = Math.Atan(SX / SH)
        AlfaXS = MD / 2 * Math.Cos(alfa1)
        AB = MD / 2 * Math.Sin(alfa1)
        alfa2 = SH / Math.Cos(alfa1)
        AlfaZ = AB + alfa2
        AlfaZb = Math.Atan(AlfaZ / (AlfaXS - SD / 2))
        BN = AlfaXS * Math.Tan(AlfaZb)
        NC = MD / 2 - (BN - AB) * Math.Sin(alfa1)
        OC = NC / (Math.Sin(ToRad(90) - alfa1 - AlfaZb))
        CP = (BN - AlfaZ) / Math.Sin(AlfaZb)
        SMP_DelkaPovrsky = OC - CP


    End Function

    Public Function Todeg(ByVal AngleInRad As Double) As Double
        ' Atan(1)*4 is π, so π/2 gives 90.
        Return AngleInRad * 180 / (Math.Atan(1) * 4)
    End Function

    Public Function ToRad(ByVal AngleInDeg As Double) As Double
        ' Uses the same π, so 90 gives 1.5708.
        Return AngleInDeg * (Math.Atan(1) * 4) / 180
    End Function

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Load Controls
        Try
            ' Failures while reading saved values are ignored, so the form opens with its designer
            ' values.
            AllControlsLoad(TabControl1)
        Catch
        End Try

        'Pojmenovani zalozek
        TabPage1.Text = My.Settings.SqareCircle
        TabPage2.Text = My.Settings.ConeDir
        TabPage3.Text = My.Settings.ConeCom
        TabPage4.Text = My.Settings.ConeCyl
        TabPage5.Text = My.Settings.CylCyl
        TabPage6.Text = My.Settings.SqrCyl
        TabPage7.Text = My.Settings.SqrSqr
        TabPage8.Text = My.Settings.Elbow
        TabPage9.Text = My.Settings.Comp
        TabPage10.Text = My.Settings.CylY
        TabPage11.Text = My.Settings.CylSqr
        TabPage12.Text = My.Settings.Chute

        Dim AddinPath As String = My.Application.Info.DirectoryPath
        TemplatePath = AddinPath & "\Templates\"
        'Load GeneralTemplate
        Try
            ' GeneralTemplate.ipt is opened invisibly from the add-in folder. If that fails, a new
            ' invisible part from Inventor's default part template is used instead. Either way the
            ' FormClosing and FormClosed handlers close it.
            oGeneralTemplate = ThisApplication.Documents.Open(AddinPath & "\GeneralTemplate.ipt", False)
        Catch e1 As Exception
            oGeneralTemplate = ThisApplication.Documents.Add(DocumentTypeEnum.kPartDocumentObject, ThisApplication.FileManager.GetTemplateFile(DocumentTypeEnum.kPartDocumentObject), False)
        End Try

        ComboBox1.Focus()

    End Sub

    Sub EndOfCode()

    End Sub

End Class
