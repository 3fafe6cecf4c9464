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

    Private Function OpenTool() As Form1
        Form1.ThisApplication = mApp
        mTool = New Form1
        mTool.Show()
        Pump(200)
        Return mTool
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If mTool IsNot Nothing AndAlso Not mTool.IsDisposed Then mTool.Close()
    End Sub

    ''' <summary>Types the values into the boxes of the tool, by name.</summary>
    Private Sub Type(ByVal ParamArray Entries() As String)
        For i As Integer = 0 To Entries.Length - 1 Step 2
            Find(mTool, Entries(i)).Text = Entries(i + 1)
        Next
    End Sub

    ''' <summary>Opens a tab and clicks its Create button, answering the windows that come up.</summary>
    Private Function Create(ByVal strTab As String, ByVal strButton As String, ByVal ParamArray Handlers() As Action(Of Form)) As Answers
        Dim oTabs As TabControl = Find(mTool, "TabControl1")
        oTabs.SelectedTab = Find(mTool, strTab)
        Find(mTool, strTab).Focus()
        Dim oAnswers As New Answers(Handlers)
        Using oAnswers
            CType(Find(oTabs.SelectedTab, strButton), Button).PerformClick()
            Assert.True(oAnswers.Done, "windows left unanswered: " & String.Join(", ", oAnswers.Windows))
        End Using
        Return oAnswers
    End Function

    Private Function Part(ByVal strFile As String) As Inventor.PartDocument
        Return Inventor.Document.Load(IO.Path.Combine(mFolder, strFile), mApp)
    End Function

    <Fact>
    Public Sub Open_BringsBackSavedTextsCaptionsAndTheHiddenTemplate()
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\PRITENOR\SheetMetalParts\Settings", "TextBox12", "425")
        OpenTool()
        Assert.Equal("425", Find(mTool, "TextBox12").Text)
        Assert.Equal(Setting("SqareCircle"), Find(mTool, "TabPage1").Text)
        Assert.Equal(Setting("Chute"), Find(mTool, "TabPage12").Text)
        Assert.Contains(mApp.Documents.Cast(Of Inventor.Document), Function(d) d.FullFileName = IO.Path.Combine(AddInFolder, "GeneralTemplate.ipt"))
        Assert.Same(mAssembly, mApp.ActiveDocument)
    End Sub

    <Fact>
    Public Sub StyleBox_ListsTheTemplateStylesAndShowsThePickedOne()
        OpenTool()
        Dim oStyles As ComboBox = Find(mTool, "ComboBox1")
        oStyles.Focus()
        Find(mTool, "ComboBox2").Focus()
        Assert.Equal({"Default", "Plech 0.8 mm", "Plech 2 mm"}, oStyles.Items.Cast(Of String))
        oStyles.SelectedIndex = 2
        Assert.Equal({"2", "0.33", "3 mm", "Bend Table"}, {"TextBox8", "TextBox10", "TextBox82", "TextBox83"}.Select(Function(s) Find(mTool, s).Text))
    End Sub

    <Fact>
    Public Sub FileName_PreviewShowsPrefixCounterAndSuffix()
        OpenTool()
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
        oMaterials.SelectedIndex = 1
        Type("TextBox8", "1.5", "TextBox11", "300", "TextBox12", "400", "TextBox13", "200", "TextBox14", "5")
        Dim strFile As String = IO.Path.Combine(mFolder, "Kuzel.ipt")
        Create("TabPage2", "Button3", Answers.SaveAs(strFile))

        Dim oPart As Inventor.PartDocument = Part("Kuzel.ipt")
        With oPart.ComponentDefinition.Parameters
            Assert.Equal({40.0, 20.0, 30.0, 0.5, 0.15}, {"VELKY_PRUMER", "MALY_PRUMER", "VYSKA", "SIRKA_SPARY", "TL_"}.Select(Function(s) CDbl(.Item(s).Value)))
        End With
        Assert.Equal("Stainless Steel", oPart.ComponentDefinition.Material.Name)
        Assert.Equal(strFile, mAssembly.ComponentDefinition.Occurrences(1).FileName)
    End Sub

    <Fact>
    Public Sub RectangleToCircle_WritesTheValuesInCmAndRadians()
        OpenTool()
        Type("TextBox8", "2", "TextBox1", "250", "TextBox2", "10", "TextBox3", "500", "TextBox4", "90", "TextBox5", "300", "TextBox6", "400", "TextBox7", "20", "TextBox9", "5")
        Create("TabPage1", "Button2", Answers.SaveAs(IO.Path.Combine(mFolder, "Prechod.ipt")))
        With Part("Prechod.ipt").ComponentDefinition.Parameters
            Assert.Equal({50.0, 40.0, 30.0, 2.0, 1.0, 25.0, Math.PI / 2, 0.5, 0.2}, {"B_", "H_", "D_", "X_", "Y_", "L_", "UHEL_SPARY_SE_ZAKLADNOU", "SIRKA_SPARY", "Thickness"}.Select(Function(s) CDbl(.Item(s).Value)))
        End With
        Assert.Equal(1, mAssembly.ComponentDefinition.Occurrences.Count)
    End Sub

    <Fact>
    Public Sub Tab3_BuildsItsPartUnderTheComposedName()
        OpenTool()
        Type("TextBox27", "P", "TextBox28", "", "TextBox84", "2", "TextBox8", "1", "TextBox15", "100", "TextBox17", "200", "TextBox22", "30", "TextBox23", "4", "TextBox24", "150", "TextBox25", "40")
        CType(Find(mTool, "CheckBox1"), CheckBox).Checked = True
        Dim strProposed As String = Nothing
        Create("TabPage3", "Button4", Sub(oForm As Form)
                                          strProposed = CType(Field(mTool, "SaveFileDialog1"), SaveFileDialog).FileName
                                          Answers.SaveAs(IO.Path.Combine(mFolder, "Tvarovka.ipt"))(oForm)
                                      End Sub)
        Assert.Equal("P00", strProposed)
        With Part("Tvarovka.ipt").ComponentDefinition.Parameters
            Assert.Equal({20.0, 15.0, 10.0, 3.0, 4.0, 0.4, 0.1}, {"MD1", "MD2", "ML", "M_X", "M_Y", "MSpara", "TL_"}.Select(Function(s) CDbl(.Item(s).Value)))
        End With
    End Sub

    <Fact>
    Public Sub Create_RefusesAFieldThatIsNotANumber()
        OpenTool()
        Type("TextBox8", "1", "TextBox11", "abc", "TextBox12", "400", "TextBox13", "200", "TextBox14", "5")
        Dim oAnswers As Answers = Create("TabPage2", "Button3", Answers.Click("OK"), Answers.Cancel)
        Assert.Equal(Setting("Msg_03"), oAnswers.Messages(0))
    End Sub

    <Fact>
    Public Sub Create_WithoutAnAssemblyOpen_ClosesTheTool()
        OpenTool()
        mApp.Documents.Add(Inventor.DocumentTypeEnum.kPartDocumentObject)
        Dim oAnswers As Answers = Create("TabPage2", "Button3", Answers.Click("OK"))
        Assert.Equal({Setting("Msg_14")}, oAnswers.Messages)
        Assert.True(mTool.IsDisposed)
    End Sub

    <Fact>
    Public Sub CloseAfterFinish_ClosesAndClosingSavesEveryTextBox()
        OpenTool()
        CType(Find(mTool, "CheckBox2"), CheckBox).Checked = True
        Type("TextBox8", "1", "TextBox11", "300", "TextBox12", "400", "TextBox13", "200", "TextBox14", "7")
        Create("TabPage2", "Button3", Answers.SaveAs(IO.Path.Combine(mFolder, "Kuzel.ipt")))
        Assert.True(mTool.IsDisposed)
        Assert.Equal("7", Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\PRITENOR\SheetMetalParts\Settings", "TextBox14", ""))
    End Sub

    <Fact>
    Public Sub HelpAndAbout_OpenWithTheirTexts()
        OpenTool()
        CType(Find(mTool, "Button11"), Button).PerformClick()
        CType(Find(mTool, "Button12"), Button).PerformClick()
        Dim oHelp As Form = Application.OpenForms.OfType(Of Form3).Single()
        Assert.StartsWith("Napoveda", Find(oHelp, "TextBox1").Text)
        Dim oAbout As Form = Application.OpenForms.OfType(Of AboutBox1).Single()
        Assert.Equal("Copyright © PRITENOR", Find(oAbout, "LabelCopyright").Text)
        oHelp.Close()
        oAbout.Close()
    End Sub

End Class
