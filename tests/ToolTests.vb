Imports System.Windows.Forms
Imports Microsoft.Win32
Imports SheetMetalParts
Imports Xunit

''' <summary>
''' The tool window, opened as the licensed add-in opens it: Form1.ThisApplication set to the host
''' with a saved assembly active, then a new Form1 shown, used as a user uses it.
''' </summary>
<Collection("Windows")>
Public Class ToolTests
    Implements IDisposable

    Private ReadOnly mApp As Inventor.Application = StartHost()
    Private ReadOnly mAssembly As Inventor.AssemblyDocument = mApp.ActiveDocument
    Private ReadOnly mFolder As String = IO.Path.GetDirectoryName(mAssembly.FullFileName)
    Private mTool As Form1

    ''' <summary>Each test starts as a new user does, with no texts saved in the registry.</summary>
    Public Sub New()
        ' The second argument False lets the delete pass quietly when the key is absent, so the
        ' first test on a clean machine does not throw. Clearing the key is what makes TextBox1
        ' read its default "10" in the first test below.
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\PRITENOR\SheetMetalParts\Settings", False)
    End Sub

    ''' <summary>
    ''' Form1.ThisApplication is set before the form is constructed, in the same order the add-in
    ''' uses. The form is kept in mTool so that Dispose can close it and the helpers below can
    ''' search its controls.
    ''' </summary>
    Private Function OpenTool() As Form1
        Form1.ThisApplication = mApp
        mTool = New Form1
        mTool.Show()
        Pump(200)
        Return mTool
    End Function

    ''' <summary>
    ''' Some tests end with the tool already closed, by a build with CheckBox2 ticked or by the
    ''' missing-assembly message. The IsDisposed check skips those. mTool stays Nothing when a test
    ''' never opened the tool.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If mTool IsNot Nothing AndAlso Not mTool.IsDisposed Then mTool.Close()
    End Sub

    ''' <summary>Types the values into the boxes of the tool, by name.</summary>
    Private Sub Type(ByVal ParamArray Entries() As String)
        ' Entries are read in pairs of control name and text. An odd count would index one past
        ' the end on its last name.
        For i As Integer = 0 To Entries.Length - 1 Step 2
            Find(mTool, Entries(i)).Text = Entries(i + 1)
        Next
    End Sub

    ''' <summary>Opens a tab and clicks its Create button, answering the windows that come up.</summary>
    Private Function Create(ByVal strTab As String, ByVal strButton As String, ByVal ParamArray Handlers() As Action(Of Form)) As Answers
        ' The button is looked up inside the selected tab, so that tab has to be selected before
        ' the lookup. Focus is moved onto the tab as a user's click would move it.
        Dim oTabs As TabControl = Find(mTool, "TabControl1")
        oTabs.SelectedTab = Find(mTool, strTab)
        Find(mTool, strTab).Focus()
        Dim oAnswers As New Answers(Handlers)
        ' The Done check runs before the Using block disposes the answers. This way, a window
        ' nobody answered fails the test with the list of its window names.
        Using oAnswers
            CType(Find(oTabs.SelectedTab, strButton), Button).PerformClick()
            Assert.True(oAnswers.Done, "windows left unanswered: " & String.Join(", ", oAnswers.Windows))
        End Using
        ' The answers are returned after disposal so that callers can still read the messages they
        ' recorded.
        Return oAnswers
    End Function

    ''' <summary>
    ''' Each assertion on parameters reads the part back from the assembly folder, under the name
    ''' given in the save answer.
    ''' </summary>
    Private Function Part(ByVal strFile As String) As Inventor.PartDocument
        Return Inventor.Document.Load(IO.Path.Combine(mFolder, strFile), mApp)
    End Function

    <Fact>
    Public Sub Open_BringsBackSavedTextsCaptionsAndTheHiddenTemplate()
        OpenTool()
        ' "10" is the value the box shows when the registry holds nothing, since the constructor
        ' cleared the key.
        Assert.Equal("10", Find(mTool, "TextBox1").Text)
        Type("TextBox12", "425")
        ' The texts are saved even where the folder of the emptied settings file is missing.
        IO.Directory.Delete("C:/Temp", True)
        mTool.Close()
        ' Closing saved the settings: the next start reads them back.
        Settings().Reload()
        OpenTool()
        Assert.Equal("425", Find(mTool, "TextBox12").Text)
        Assert.Equal({"Sheet metal parts", "Obdélník - Kruh", "Válec - Obdélník", "Vytvořit"}, {mTool.Text, Find(mTool, "TabPage1").Text, Find(mTool, "TabPage11").Text, Find(mTool, "Button2").Text})
        Assert.Equal(Setting("Chute"), Find(mTool, "TabPage12").Text)
        ' The general template from the add-in folder must be among the open documents even though
        ' no window shows it.
        Assert.Contains(mApp.Documents.Cast(Of Inventor.Document), Function(d) d.FullFileName = IO.Path.Combine(AddInFolder, "GeneralTemplate.ipt"))
        ' Opening the template must leave the user's assembly as the active document.
        Assert.Same(mAssembly, mApp.ActiveDocument)
    End Sub

    <Fact>
    Public Sub StyleBox_ListsTheTemplateStylesAndShowsThePickedOne()
        OpenTool()
        Dim oStyles As ComboBox = Find(mTool, "ComboBox1")
        ' Entering ComboBox1 and then moving the focus to ComboBox2 runs the box's enter and leave
        ' handling, which fills its list from the template styles.
        oStyles.Focus()
        Find(mTool, "ComboBox2").Focus()
        Assert.Equal({"Default", "Plech 0.8 mm", "Plech 2 mm"}, oStyles.Items.Cast(Of String))
        ' Index 2 picks "Plech 2 mm". Its thickness, 2, and the other style values then appear in
        ' TextBox8, TextBox10, TextBox82 and TextBox83.
        oStyles.SelectedIndex = 2
        Assert.Equal({"2", "0.33", "3 mm", "Bend Table"}, {"TextBox8", "TextBox10", "TextBox82", "TextBox83"}.Select(Function(s) Find(mTool, s).Text))
        ' Coming back to the box keeps the picked style and what was typed since.
        Type("TextBox8", "1.5")
        oStyles.Focus()
        Find(mTool, "ComboBox2").Focus()
        Assert.Equal({"Plech 2 mm", "1.5"}, {oStyles.Text, Find(mTool, "TextBox8").Text})
    End Sub

    <Fact>
    Public Sub FileName_PreviewShowsPrefixCounterAndSuffix()
        OpenTool()
        ' Prefix "D", suffix "-A" and a counter three digits wide make "D001-A" while numbering is
        ' ticked. With numbering off, the counter drops out and "D-A" remains.
        Type("TextBox27", "D", "TextBox28", "-A", "TextBox84", "3")
        CType(Find(mTool, "CheckBox1"), CheckBox).Checked = True
        Assert.Equal("D001-A", Find(mTool, "Label6").Text)
        Assert.True(Find(mTool, "TextBox84").Enabled)
        CType(Find(mTool, "CheckBox1"), CheckBox).Checked = False
        Assert.Equal("D-A", Find(mTool, "Label6").Text)
    End Sub

    <Fact>
    Public Sub Cone_BuildsThePartWithTheMaterialSavesAndPlacesIt()
        OpenTool()
        Dim oMaterials As ComboBox = Find(mTool, "ComboBox2")
        oMaterials.Focus()
        Assert.Equal({"Steel", "Stainless Steel", "Aluminum-6061"}, oMaterials.Items.Cast(Of String))
        ' Index 1 in the material list is "Stainless Steel", which the saved part must carry.
        oMaterials.SelectedIndex = 1
        Type("TextBox8", "1.5", "TextBox11", "300", "TextBox12", "400", "TextBox13", "200", "TextBox14", "5")
        Dim strFile As String = IO.Path.Combine(mFolder, "Kuzel.ipt")
        Create("TabPage2", "Button3", Answers.SaveAs(strFile))

        Dim oPart As Inventor.PartDocument = Part("Kuzel.ipt")
        With oPart.ComponentDefinition.Parameters
            ' Lengths typed in millimetres reach the part in centimetres. The diameters 400 and
            ' 200 become 40 and 20, the height 300 becomes 30, the gap 5 becomes 0.5, and the
            ' thickness 1.5 becomes 0.15.
            Assert.Equal({40.0, 20.0, 30.0, 0.5, 0.15}, {"VELKY_PRUMER", "MALY_PRUMER", "VYSKA", "SIRKA_SPARY", "TL_"}.Select(Function(s) CDbl(.Item(s).Value)))
        End With
        Assert.Equal("Stainless Steel", oPart.ComponentDefinition.Material.Name)
        ' The new part is placed as the first occurrence of the open assembly, and it points to
        ' the file chosen in the save dialog.
        Assert.Equal(strFile, mAssembly.ComponentDefinition.Occurrences(1).FileName)
    End Sub

    <Fact>
    Public Sub RectangleToCircle_WritesTheValuesInCmAndRadians()
        OpenTool()
        Type("TextBox8", "2", "TextBox1", "250", "TextBox2", "10", "TextBox3", "500", "TextBox4", "90", "TextBox5", "300", "TextBox6", "400", "TextBox7", "20", "TextBox9", "5")
        Create("TabPage1", "Button2", Answers.SaveAs(IO.Path.Combine(mFolder, "Prechod.ipt")))
        With Part("Prechod.ipt").ComponentDefinition.Parameters
            ' The same conversion applies here, for example 500 to 50 and 20 to 2. The angle 90
            ' typed in degrees is stored as π/2 radians, and the thickness 2 as 0.2.
            Assert.Equal({50.0, 40.0, 30.0, 2.0, 1.0, 25.0, Math.PI / 2, 0.5, 0.2}, {"B_", "H_", "D_", "X_", "Y_", "L_", "UHEL_SPARY_SE_ZAKLADNOU", "SIRKA_SPARY", "Thickness"}.Select(Function(s) CDbl(.Item(s).Value)))
        End With
        ' One build places exactly one occurrence.
        Assert.Equal(1, mAssembly.ComponentDefinition.Occurrences.Count)
    End Sub

    <Fact>
    Public Sub Tab3_BuildsItsPartUnderTheComposedName()
        OpenTool()
        ' The suffix is empty and the counter is two digits wide, so with numbering on the
        ' proposed name is "P" and two zeros.
        Type("TextBox27", "P", "TextBox28", "", "TextBox84", "2", "TextBox8", "1", "TextBox15", "100", "TextBox17", "200", "TextBox22", "30", "TextBox23", "4", "TextBox24", "150", "TextBox25", "40")
        CType(Find(mTool, "CheckBox1"), CheckBox).Checked = True
        Dim strProposed As String = Nothing
        Create("TabPage3", "Button4", Sub(oForm As Form)
                                          ' The proposed name is read from the form's own save
                                          ' dialog while that dialog is open. The dialog is then
                                          ' answered with the real file.
                                          strProposed = CType(Field(mTool, "SaveFileDialog1"), SaveFileDialog).FileName
                                          Answers.SaveAs(IO.Path.Combine(mFolder, "Tvarovka.ipt"))(oForm)
                                      End Sub)
        Assert.Equal("P00", strProposed)
        With Part("Tvarovka.ipt").ComponentDefinition.Parameters
            ' The two diameters 200 and 150 become 20 and 15. The typed 30 becomes ML 10, the gap
            ' 4 becomes MSpara 0.4, and the thickness 1 becomes 0.1.
            Assert.Equal({20.0, 15.0, 10.0, 3.0, 4.0, 0.4, 0.1}, {"MD1", "MD2", "ML", "M_X", "M_Y", "MSpara", "TL_"}.Select(Function(s) CDbl(.Item(s).Value)))
        End With
    End Sub

    <Fact>
    Public Sub Create_RefusesAFieldThatIsNotANumber()
        OpenTool()
        Type("TextBox8", "1", "TextBox11", "abc", "TextBox12", "400", "TextBox13", "200", "TextBox14", "5")
        ' "abc" in TextBox11 cannot be read as a number. The first window is confirmed with OK,
        ' and the next one is cancelled.
        Dim oAnswers As Answers = Create("TabPage2", "Button3", Answers.Click("OK"), Answers.Cancel)
        Assert.Equal(Setting("Msg_03"), oAnswers.Messages(0))
    End Sub

    <Fact>
    Public Sub Create_WithoutAnAssemblyOpen_ClosesTheTool()
        OpenTool()
        ' Adding a new part document takes the active place away from the assembly, so the build
        ' has no assembly to place into.
        mApp.Documents.Add(Inventor.DocumentTypeEnum.kPartDocumentObject)
        Dim oAnswers As Answers = Create("TabPage2", "Button3", Answers.Click("OK"))
        ' The only window shown is the message that no assembly is open, and after it the tool
        ' closes itself.
        Assert.Equal({Setting("Msg_14")}, oAnswers.Messages)
        Assert.True(mTool.IsDisposed)
    End Sub

    <Fact>
    Public Sub CloseAfterFinish_ClosesAndClosingSavesEveryTextBox()
        OpenTool()
        ' With CheckBox2 ticked, the tool closes once the build has finished.
        CType(Find(mTool, "CheckBox2"), CheckBox).Checked = True
        Type("TextBox8", "1", "TextBox11", "300", "TextBox12", "400", "TextBox13", "200", "TextBox14", "7")
        Create("TabPage2", "Button3", Answers.SaveAs(IO.Path.Combine(mFolder, "Kuzel.ipt")))
        Assert.True(mTool.IsDisposed)
        ' Closing the tool wrote each text box under its own name into the settings key, so
        ' TextBox14 now holds the "7" typed above.
        Assert.Equal("7", Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\PRITENOR\SheetMetalParts\Settings", "TextBox14", ""))
    End Sub

    <Fact>
    Public Sub HelpAndAbout_OpenWithTheirTexts()
        OpenTool()
        CType(Find(mTool, "Button11"), Button).PerformClick()
        CType(Find(mTool, "Button12"), Button).PerformClick()
        ' Single asserts that each button opened exactly one window of its kind.
        Dim oHelp As Form = Application.OpenForms.OfType(Of Form3).Single()
        Assert.StartsWith("Napoveda", Find(oHelp, "TextBox1").Text)
        Dim oAbout As Form = Application.OpenForms.OfType(Of AboutBox1).Single()
        Assert.Equal("Copyright © PRITENOR", Find(oAbout, "LabelCopyright").Text)
        ' Both windows are closed here, because Dispose closes only the tool.
        oHelp.Close()
        oAbout.Close()
    End Sub

    ''' <summary>The answers to a build: a message is confirmed, a file name answers a save dialog.</summary>
    Private Function Build(ByVal ParamArray Steps() As String) As Action(Of Form)()
        ' The steps must follow the order in which the build shows its windows. Each "Msg" step
        ' confirms a message, and any other step answers the next save dialog with that file name
        ' in the assembly folder.
        Return Steps.Select(Function(s) If(s.StartsWith("Msg"), Answers.Click("OK"), Answers.SaveAs(IO.Path.Combine(mFolder, s)))).ToArray()
    End Function

    ''' <summary>Checks the values of the parameters (name, value, ...) in each saved part.</summary>
    Private Sub AssertParameters(ByVal strFiles() As String, ByVal ParamArray Expected() As Object)
        For Each strFile As String In strFiles
            With Part(strFile).ComponentDefinition.Parameters
                For i As Integer = 0 To Expected.Length - 1 Step 2
                    ' Values are compared within 1e-6 rather than exactly, because centimetre and
                    ' radian values are doubles. A failure names the file, the parameter and the
                    ' value actually found.
                    Assert.True(Math.Abs(CDbl(Expected(i + 1)) - CDbl(.Item(Expected(i)).Value)) < 0.000001, strFile & " " & Expected(i) & " = " & CStr(.Item(Expected(i)).Value))
                Next
            End With
        Next
    End Sub

    ''' <summary>The sub-assembly placed in the open assembly, as saved.</summary>
    Private Function SubAssembly(ByVal strFile As String) As Inventor.AssemblyComponentDefinition
        ' The sub-assembly must be the first occurrence of the open assembly before its saved file
        ' is loaded.
        Assert.Equal(IO.Path.Combine(mFolder, strFile), mAssembly.ComponentDefinition.Occurrences(1).FileName)
        Return CType(Inventor.Document.Load(IO.Path.Combine(mFolder, strFile), mApp), Inventor.AssemblyDocument).ComponentDefinition
    End Function

    ''' <summary>Each part is grounded in the sub-assembly, in the order built.</summary>
    Private Sub AssertGroundedParts(ByVal oDef As Inventor.AssemblyComponentDefinition, ByVal ParamArray strFiles() As String)
        ' The parts must appear in the sub-assembly in the order they were built and saved, and
        ' each of them must be grounded.
        Assert.Equal(strFiles.Select(Function(s) IO.Path.Combine(mFolder, s)), oDef.Occurrences.Cast(Of Inventor.ComponentOccurrence).Select(Function(o) o.FileName))
        Assert.All(oDef.Occurrences.Cast(Of Inventor.ComponentOccurrence), Sub(o) Assert.True(o.Grounded))
    End Sub

    <Fact>
    Public Sub Tab4_PipeToPipe_BuildsTwoPartsNumberedInASubAssembly()
        OpenTool()
        Type("TextBox27", "D", "TextBox28", "", "TextBox84", "3", "TextBox8", "1", "TextBox16", "100", "TextBox18", "5", "TextBox20", "200", "TextBox21", "90", "TextBox26", "3", "TextBox29", "150",
             "TextBox30", "45", "TextBox31", "250", "TextBox32", "30", "TextBox33", "300", "TextBox34", "40", "TextBox35", "60")
        CType(Find(mTool, "CheckBox1"), CheckBox).Checked = True
        CType(Find(mTool, "CheckBox2"), CheckBox).Checked = True
        ' Each part is announced by its own message before its save dialog, and the sub-assembly
        ' is announced by Msg_07.
        Dim oAnswers As Answers = Create("TabPage4", "Button6", Build("Msg_05", "a.ipt", "Msg_06", "b.ipt", "Msg_07", "ab.iam"))
        Assert.Equal({Setting("Msg_05"), Setting("Msg_06"), Setting("Msg_07")}, oAnswers.Messages)
        ' Numbering is on with a width of three, so the two parts are proposed as D001 and D002
        ' and the sub-assembly as D000.
        Assert.Equal({"D001", "D002", "D000"}, Answers.Proposed)
        ' Angles typed in degrees arrive in radians: 90 becomes π/2, 30 becomes π/6, and 45
        ' becomes π/4.
        AssertParameters({"a.ipt", "b.ipt"}, "MD1", 30, "MD2", 25, "ML", 10, "MSpara", 0.5, "SD", 15, "SL", 20, "SSpara", 0.3, "SUhelSpary", Math.PI / 2,
                         "S_Z", 6, "S_Y", 4, "SUhelTrubkyX", Math.PI / 6, "SUhelTrubkyZ", Math.PI / 4, "TL_", 0.1)
        AssertGroundedParts(SubAssembly("ab.iam"), "a.ipt", "b.ipt")
        ' CheckBox2 was ticked, so the tool has closed after the build.
        Assert.True(mTool.IsDisposed)
    End Sub

    <Fact>
    Public Sub Tab5_PipeToPipe_TakesOneDiameterForBoth()
        OpenTool()
        Type("TextBox8", "2", "TextBox19", "5", "TextBox36", "60", "TextBox37", "40", "TextBox38", "300", "TextBox39", "30", "TextBox41", "45", "TextBox42", "150", "TextBox43", "3", "TextBox44", "90", "TextBox45", "200", "TextBox46", "100")
        Create("TabPage5", "Button7", Build("Msg_05", "a.ipt", "Msg_06", "b.ipt", "Msg_07", "ab.iam"))
        ' MD1 and MD2 both come out as 30, from the single diameter of 300 on this tab. The
        ' thickness 2 becomes 0.2.
        AssertParameters({"a.ipt", "b.ipt"}, "MD1", 30, "MD2", 30, "ML", 10, "MSpara", 0.5, "SD", 15, "SL", 20, "SSpara", 0.3, "S_Z", 6, "S_Y", 4, "TL_", 0.2)
        AssertGroundedParts(SubAssembly("ab.iam"), "a.ipt", "b.ipt")
    End Sub

    <Fact>
    Public Sub Tab6_BuildsTwoPartsWithTheRectangularEntry()
        OpenTool()
        Type("TextBox8", "1", "TextBox40", "200", "TextBox58", "100", "TextBox57", "500", "TextBox56", "400", "TextBox55", "40", "TextBox54", "8", "TextBox53", "5", "TextBox52", "150",
             "TextBox51", "90", "TextBox50", "3", "TextBox49", "30", "TextBox48", "45", "TextBox47", "60")
        Create("TabPage6", "Button1", Build("Msg_05", "a.ipt", "Msg_06", "b.ipt", "Msg_07", "ab.iam"))
        ' The rectangle of 500 by 400 becomes MA_ 50 and MB_ 40, and its extra gap 8 becomes
        ' MSparaX 0.8.
        AssertParameters({"a.ipt", "b.ipt"}, "MA_", 50, "MB_", 40, "ML", 10, "MSpara", 0.5, "MSparaX", 0.8, "SD", 15, "SL", 20, "SSpara", 0.3, "SUhelSpary", Math.PI / 2, "S_Z", 6, "S_Y", 4, "TL_", 0.1)
        AssertGroundedParts(SubAssembly("ab.iam"), "a.ipt", "b.ipt")
    End Sub

    <Fact>
    Public Sub Tab7_BuildsTwoPartsWithBothRectangles()
        OpenTool()
        Type("TextBox8", "1", "TextBox72", "5", "TextBox71", "500", "TextBox70", "400", "TextBox69", "100", "TextBox68", "60", "TextBox67", "300", "TextBox66", "30", "TextBox65", "2",
             "TextBox64", "3", "TextBox63", "40", "TextBox62", "8", "TextBox61", "200", "TextBox60", "250", "TextBox59", "45")
        Create("TabPage7", "Button5", Build("Msg_05", "a.ipt", "Msg_06", "b.ipt", "Msg_07", "ab.iam"))
        ' Both pipes are rectangular here. The second rectangle of 300 by 250 becomes SA_ 30 and
        ' SB_ 25, and its gap 2 becomes SSparaX 0.2.
        AssertParameters({"a.ipt", "b.ipt"}, "MA_", 50, "MB_", 40, "ML", 10, "MSpara", 0.5, "MSparaX", 0.8, "SA_", 30, "SB_", 25, "SSpara", 0.3, "SSparaX", 0.2, "S_Z", 6, "S_Y", 4, "SUhelTrubkyZ", Math.PI / 4, "TL_", 0.1)
        AssertGroundedParts(SubAssembly("ab.iam"), "a.ipt", "b.ipt")
    End Sub

    <Fact>
    Public Sub Tab8_Elbow_BuildsOnePartASegmentEachTiedToTheOneBefore()
        OpenTool()
        Type("TextBox8", "1", "TextBox73", "300", "TextBox74", "200", "TextBox75", "90", "TextBox76", "3", "TextBox77", "5", "TextBox78", "400")
        ' Three segments give three parts, each confirmed by Msg_08 before it is saved, and then
        ' the elbow assembly.
        Create("TabPage8", "Button8", Build("Msg_08", "s1.ipt", "Msg_08", "s2.ipt", "Msg_08", "s3.ipt", "Msg_07", "koleno.iam"))
        ' The 90 degrees over three segments come out as π/4 per segment. PocetSegmentu is 3 in
        ' every part.
        AssertParameters({"s1.ipt", "s2.ipt", "s3.ipt"}, "VstupniPrumer", 30, "VystupniPrumer", 20, "UhelSegmentu", Math.PI / 4, "Radius", 40, "MSpara", 0.5, "PocetSegmentu", 3, "TL_", 0.1)
        ' The third part carries its own position, 3.
        AssertParameters({"s3.ipt"}, "PoradiSegmentu", 3)
        Dim oDef As Inventor.AssemblyComponentDefinition = SubAssembly("koleno.iam")
        Assert.Equal(3, oDef.Occurrences.Count)
        Dim strConstraints = oDef.Constraints.Cast(Of Inventor.AssemblyConstraint).Select(Function(c) String.Join(" ", c.Kind, c.EntityOne.ContainingOccurrence.Name, c.EntityOne.Name, c.EntityTwo.ContainingOccurrence.Name, c.EntityTwo.Name))
        ' Each segment is tied to the one before it by three constraints. Their XY planes are
        ' flush, the end plane WPl_2 of the earlier segment is flush with the start plane WPl_1 of
        ' the later one, and their points WPo_2 and WPo_1 are mated. Two pairs of segments give
        ' six constraints.
        Assert.Equal({"Flush s1:1 XY Plane s2:1 XY Plane", "Flush s1:1 WPl_2 s2:1 WPl_1", "Mate s1:1 WPo_2 s2:1 WPo_1",
                      "Flush s2:1 XY Plane s3:1 XY Plane", "Flush s2:1 WPl_2 s3:1 WPl_1", "Mate s2:1 WPo_2 s3:1 WPo_1"}, strConstraints)
    End Sub

    <Fact>
    Public Sub Tab8_Elbow_RefusesOneSegmentBeforeCreatingAnything()
        OpenTool()
        Dim nDocuments As Integer = mApp.Documents.Count
        Type("TextBox8", "1", "TextBox73", "300", "TextBox74", "200", "TextBox75", "90", "TextBox76", "1", "TextBox77", "5", "TextBox78", "400")
        ' A single segment is refused with Msg_15, confirmed with OK.
        Dim oAnswers As Answers = Create("TabPage8", "Button8", Answers.Click("OK"))
        Assert.Equal({Setting("Msg_15")}, oAnswers.Messages)
        ' An unchanged document count shows that the refusal came before any part was created.
        Assert.Equal(nDocuments, mApp.Documents.Count)
        Type("TextBox76", "3")
        ' The same open tool is still usable: once the count is set to 3, the build goes through.
        Create("TabPage8", "Button8", Build("Msg_08", "s1.ipt", "Msg_08", "s2.ipt", "Msg_08", "s3.ipt", "Msg_07", "koleno.iam"))
        Assert.Equal(3, SubAssembly("koleno.iam").Occurrences.Count)
    End Sub

    <Fact>
    Public Sub Tab9_Compensator_PlacesOnePartSixTimesTurned60DegreesMore()
        OpenTool()
        Type("TextBox8", "1", "TextBox79", "300", "TextBox80", "400", "TextBox81", "100")
        Create("TabPage9", "Button9", Build("Msg_09", "k.ipt", "Msg_07", "k.iam"))
        ' Only one part file is built, with the first index.
        AssertParameters({"k.ipt"}, "PRUMER", 30, "VNEJSI_ROZMER", 40, "VYSKA", 10, "IndexSegmentu", 1, "TL_", 0.1)
        Dim oOccurrences = SubAssembly("k.iam").Occurrences.Cast(Of Inventor.ComponentOccurrence).ToList()
        Assert.Equal(6, oOccurrences.Count)
        ' Only the first of the six placements is grounded.
        Assert.Equal({True, False, False, False, False, False}, oOccurrences.Select(Function(o) o.Grounded))
        For i As Integer = 0 To 5
            ' Placement i is turned by (i + 1) times 60 degrees, so the first is turned by 60 and
            ' the sixth by 360. The sixth therefore gives cosine 1 and sine 0 in the first column
            ' of its matrix.
            Dim dAngle As Double = (i + 1) * Math.PI / 3
            Assert.Equal(Math.Cos(dAngle), oOccurrences(i).Transformation.Cell(1, 1), 9)
            Assert.Equal(Math.Sin(dAngle), oOccurrences(i).Transformation.Cell(2, 1), 9)
        Next
    End Sub

    <Fact>
    Public Sub Tab10_YPiece_BuildsThreeParts()
        OpenTool()
        Type("TextBox8", "1", "TextBox85", "300", "TextBox86", "100", "TextBox87", "5", "TextBox88", "90", "TextBox90", "200", "TextBox91", "3", "TextBox92", "60",
             "TextBox94", "150", "TextBox95", "4", "TextBox96", "30", "TextBox97", "45", "TextBox98", "20")
        ' Each of the three parts has its own message, but the sub-assembly save comes without
        ' one.
        Create("TabPage10", "Button13", Build("Msg_10", "y1.ipt", "Msg_11", "y2.ipt", "Msg_12", "y3.ipt", "y.iam"))
        ' The typed angles 60, 45, 30 and 20 arrive as π/3, π/4, π/6 and π/9.
        AssertParameters({"y1.ipt", "y2.ipt", "y3.ipt"}, "MD", 30, "ML", 10, "MSpara", 0.5, "MUhelSpary", Math.PI / 2, "SL", 20, "SSpara", 0.3, "SUhelSpary", Math.PI / 3,
                         "SUhel", Math.PI / 4, "TL", 15, "TSpara", 0.4, "TUhelSpary", Math.PI / 6, "TUhel", Math.PI / 9, "TL_", 0.1)
        AssertGroundedParts(SubAssembly("y.iam"), "y1.ipt", "y2.ipt", "y3.ipt")
    End Sub

    <Fact>
    Public Sub Tab11_BuildsTwoParts()
        OpenTool()
        Type("TextBox8", "1", "TextBox89", "100", "TextBox93", "300", "TextBox99", "45", "TextBox100", "40", "TextBox101", "90", "TextBox102", "5", "TextBox103", "200",
             "TextBox104", "30", "TextBox105", "2", "TextBox106", "250", "TextBox107", "3", "TextBox108", "350", "TextBox109", "60")
        Create("TabPage11", "Button14", Build("Msg_05", "a.ipt", "Msg_06", "b.ipt", "Msg_07", "ab.iam"))
        ' A round main pipe of 300 gives MD1 30, and a rectangular branch of 250 by 350 gives SA_
        ' 25 and SB_ 35.
        AssertParameters({"a.ipt", "b.ipt"}, "MD1", 30, "ML", 10, "MSpara", 0.5, "MUhelSpary", Math.PI / 2, "SA_", 25, "SB_", 35, "SL", 20, "SSpara", 0.3, "SSparaX", 0.2,
                         "S_Z", 6, "S_Y", 4, "SUhelTrubkyX", Math.PI / 6, "SUhelTrubkyZ", Math.PI / 4, "TL_", 0.1)
        AssertGroundedParts(SubAssembly("ab.iam"), "a.ipt", "b.ipt")
    End Sub

    <Fact>
    Public Sub Tab12_Chute_BuildsTwoParts()
        OpenTool()
        Type("TextBox8", "1", "TextBox212", "150", "TextBox213", "40", "TextBox214", "200", "TextBox216", "100", "TextBox217", "90", "TextBox218", "3", "TextBox219", "5", "TextBox223", "500")
        Create("TabPage12", "Button27", Build("Msg_05", "a.ipt", "Msg_06", "b.ipt", "Msg_07", "ab.iam"))
        ' The main diameter 500 becomes MD1 50.
        AssertParameters({"a.ipt", "b.ipt"}, "MD1", 50, "ML", 10, "MSpara", 0.5, "MUhelSpary", Math.PI / 2, "SD", 15, "S_X", 4, "SL", 20, "SSpara", 0.3, "TL_", 0.1)
        AssertGroundedParts(SubAssembly("ab.iam"), "a.ipt", "b.ipt")
    End Sub

    <Fact>
    Public Sub Tab12_Chute_AnsweredNoWhenTheEntriesClash_BuildsNothing()
        OpenTool()
        Dim nDocuments As Integer = mApp.Documents.Count
        Type("TextBox8", "1", "TextBox212", "400", "TextBox213", "100", "TextBox223", "500")
        ' Entries of 400 and 100 together with 500 bring up Msg_16, and that question is answered
        ' No.
        Dim oAnswers As Answers = Create("TabPage12", "Button27", Answers.Click("No"))
        Assert.Equal({Setting("Msg_16")}, oAnswers.Messages)
        ' Answering No leaves the open documents as they were.
        Assert.Equal(nDocuments, mApp.Documents.Count)
    End Sub

    <Fact>
    Public Sub CancelledSave_StopsTheBuild()
        OpenTool()
        Type("TextBox8", "1", "TextBox79", "300", "TextBox80", "400", "TextBox81", "100")
        ' The part message is confirmed, and then the save dialog is cancelled.
        Create("TabPage9", "Button9", Answers.Click("OK"), Answers.Cancel)
        Assert.Equal(0, mAssembly.ComponentDefinition.Occurrences.Count)
        ' Cancelling the save must leave nothing placed and no part file in the assembly folder.
        Assert.Empty(IO.Directory.GetFiles(mFolder, "*.ipt"))
    End Sub

End Class
