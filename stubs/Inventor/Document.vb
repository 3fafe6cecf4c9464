' Stand-in for the CAD host's documents (part of the Inventor API stand-in, see Application.vb).
' A document file is plain text, one entry a line, "Key=field|field|..." (a line starting with # is a comment):
'   Kind=Part or Kind=Assembly, SubType={guid}
'   Parameter=name|value (values in the host's units: cm and radians)
'   Material=name, Style=name|thickness|unfold method|k-factor|bend radius, WorkPlane=name, WorkPoint=name
'   ActiveMaterial=name, ActiveStyle=name
'   Occurrence=file|grounded|16 matrix cells, Constraint=kind|occurrence|geometry|occurrence|geometry|offset
Imports System.Collections.Generic
Imports System.Globalization

Namespace Inventor

    ''' <summary>
    ''' Documents are plain text files. Load reads them line by line: the Kind line picks a part or
    ''' an assembly document, SubType is stored, and every other entry goes to that kind's
    ''' ReadEntry, so Kind must come before any other entry. SaveAs writes Kind and SubType first
    ''' and then the kind's own entries through WriteEntries. Documents keeps every open document,
    ''' plus a separate list of visible ones; the last visible document still open is Active. Close
    ''' and Remove take a document out of both lists.
    ''' </summary>
    Public Enum DocumentTypeEnum
        kUnknownDocumentObject = 12289
        kPartDocumentObject = 12290
        kAssemblyDocumentObject = 12291
    End Enum

    Public Enum ObjectTypeEnum
        kAssemblyDocumentObject = 50332160
        kPartDocumentObject = 50331904
    End Enum

    Public Class Documents
        Implements IEnumerable

        Private mApplication As Application
        Private mItems As New List(Of Document)
        Private mVisible As New List(Of Document)

        Friend Sub New(ByVal oApplication As Application)
            mApplication = oApplication
        End Sub

        ''' <summary>The last visible document opened or created that is still open.</summary>
        Friend ReadOnly Property Active() As Document
            Get
                If mVisible.Count = 0 Then Return Nothing
                Return mVisible(mVisible.Count - 1)
            End Get
        End Property

        ''' <summary>Creates a document from a template; a visible one becomes the active document.</summary>
        Public Function Add(ByVal DocumentType As DocumentTypeEnum, Optional ByVal TemplateFileName As String = "", Optional ByVal CreateVisible As Boolean = True) As Document
            If TemplateFileName = "" Then TemplateFileName = mApplication.FileManager.GetTemplateFile(DocumentType)
            Dim oDoc As Document = Document.Load(TemplateFileName, mApplication)
            If oDoc.DocumentType <> DocumentType Then Throw New ArgumentException("Template is not of the asked kind: " & TemplateFileName)
            oDoc.FullFileName = ""
            oDoc.FileSaveCounter = 0
            Return Register(oDoc, CreateVisible)
        End Function

        Public Function Open(ByVal FullFileName As String, Optional ByVal OpenVisible As Boolean = True) As Document
            Return Register(Document.Load(FullFileName, mApplication), OpenVisible)
        End Function

        Private Function Register(ByVal oDoc As Document, ByVal Visible As Boolean) As Document
            mItems.Add(oDoc)
            If Visible Then mVisible.Add(oDoc)
            Return oDoc
        End Function

        Friend Sub Remove(ByVal oDoc As Document)
            mItems.Remove(oDoc)
            mVisible.Remove(oDoc)
        End Sub

        Public Function ItemByName(ByVal FullDocumentName As String) As Document
            For Each oDoc As Document In mItems
                If oDoc.FullFileName <> "" AndAlso oDoc.FullFileName = Document.NormalizePath(FullDocumentName) Then Return oDoc
            Next
            Throw New ArgumentException("No open document of that name: " & FullDocumentName)
        End Function

        Public ReadOnly Property Count() As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mItems.GetEnumerator()
        End Function
    End Class

    Public MustInherit Class Document
        Public Const SheetMetalSubType As String = "{9C464203-9BAE-11D3-8BAD-0060B0CE6BB4}"

        Protected mApplication As Application
        Public FullFileName As String = ""
        Public FileSaveCounter As Integer
        Public SubType As String = ""

        Public MustOverride ReadOnly Property DocumentType() As DocumentTypeEnum
        Public MustOverride ReadOnly Property Type() As ObjectTypeEnum
        Protected MustOverride Sub ReadEntry(ByVal Key As String, ByVal Fields() As String)
        Protected MustOverride Sub WriteEntries(ByVal Lines As List(Of String))

        Public ReadOnly Property FullDocumentName() As String
            Get
                Return FullFileName
            End Get
        End Property

        ''' <summary>Paths may come with Windows separators; on this machine they are turned into its own.</summary>
        Public Shared Function NormalizePath(ByVal FileName As String) As String
            Return IO.Path.GetFullPath(FileName.Replace("\"c, IO.Path.DirectorySeparatorChar))
        End Function

        Public Shared Function Load(ByVal FileName As String, ByVal oApplication As Application) As Document
            Dim strFile As String = NormalizePath(FileName)
            Dim oDoc As Document = Nothing
            For Each strLine As String In IO.File.ReadAllLines(strFile)
                Dim i As Integer = strLine.IndexOf("="c)
                If i < 0 OrElse strLine.StartsWith("#") Then Continue For
                Dim strKey As String = strLine.Substring(0, i)
                Dim strFields() As String = strLine.Substring(i + 1).Split("|"c)
                If strKey = "Kind" Then
                    If strFields(0) = "Assembly" Then oDoc = New AssemblyDocument Else oDoc = New PartDocument
                    oDoc.mApplication = oApplication
                ElseIf strKey = "SubType" Then
                    oDoc.SubType = strFields(0)
                Else
                    oDoc.ReadEntry(strKey, strFields)
                End If
            Next
            If oDoc Is Nothing Then Throw New IO.InvalidDataException("Not a document: " & FileName)
            oDoc.FullFileName = strFile
            oDoc.FileSaveCounter = 1
            Return oDoc
        End Function

        Public Sub SaveAs(ByVal FileName As String, ByVal SaveCopyAs As Boolean)
            Dim strFile As String = NormalizePath(FileName)
            Dim oLines As New List(Of String)
            oLines.Add("Kind=" & If(DocumentType = DocumentTypeEnum.kAssemblyDocumentObject, "Assembly", "Part"))
            If SubType <> "" Then oLines.Add("SubType=" & SubType)
            WriteEntries(oLines)
            IO.File.WriteAllLines(strFile, oLines.ToArray())
            If Not SaveCopyAs Then
                FullFileName = strFile
                FileSaveCounter += 1
            End If
        End Sub

        ''' <summary>Closes the document; this stand-in never asks to save, whatever SkipSave says.</summary>
        Public Sub Close(Optional ByVal SkipSave As Boolean = False)
            mApplication.Documents.Remove(Me)
        End Sub

        ''' <summary>
        ''' This does nothing in this stub, whereas Inventor's Document.Update recomputes the
        ''' document's pending changes.
        ''' </summary>
        Public Sub Update()
        End Sub

        Friend Shared Function Num(ByVal Value As String) As Double
            Return Double.Parse(Value, CultureInfo.InvariantCulture)
        End Function

        Friend Shared Function Txt(ByVal Value As Double) As String
            Return Value.ToString("R", CultureInfo.InvariantCulture)
        End Function
    End Class

    Public Class PartDocument
        Inherits Document

        Private mMaterials As New Materials
        Private mDefinition As PartComponentDefinition

        Public Overrides ReadOnly Property DocumentType() As DocumentTypeEnum
            Get
                Return DocumentTypeEnum.kPartDocumentObject
            End Get
        End Property

        Public Overrides ReadOnly Property Type() As ObjectTypeEnum
            Get
                Return ObjectTypeEnum.kPartDocumentObject
            End Get
        End Property

        Public ReadOnly Property Materials() As Materials
            Get
                Return mMaterials
            End Get
        End Property

        ''' <summary>A sheet-metal part's definition is a sheet-metal definition.</summary>
        Public ReadOnly Property ComponentDefinition() As PartComponentDefinition
            Get
                If mDefinition Is Nothing Then
                    If SubType = SheetMetalSubType Then mDefinition = New SheetMetalComponentDefinition Else mDefinition = New PartComponentDefinition
                End If
                Return mDefinition
            End Get
        End Property

        Protected Overrides Sub ReadEntry(ByVal Key As String, ByVal Fields() As String)
            Dim oDef As PartComponentDefinition = ComponentDefinition
            Select Case Key
                Case "Parameter" : oDef.Parameters.Add(Fields(0), Num(Fields(1)))
                Case "Material" : mMaterials.Add(New Material(Fields(0)))
                Case "ActiveMaterial" : oDef.Material = mMaterials.Item(Fields(0))
                Case "WorkPlane" : oDef.WorkPlanes.Add(New WorkPlane(Fields(0)))
                Case "WorkPoint" : oDef.WorkPoints.Add(New WorkPoint(Fields(0)))
                Case "Style" : CType(oDef, SheetMetalComponentDefinition).SheetMetalStyles.Add(New SheetMetalStyle(CType(oDef, SheetMetalComponentDefinition), Fields))
                Case "ActiveStyle" : CType(oDef, SheetMetalComponentDefinition).ActiveSheetMetalStyle = CType(oDef, SheetMetalComponentDefinition).SheetMetalStyles.Item(Fields(0))
            End Select
        End Sub

        Protected Overrides Sub WriteEntries(ByVal Lines As List(Of String))
            Dim oDef As PartComponentDefinition = ComponentDefinition
            For Each oParameter As Parameter In oDef.Parameters
                Lines.Add("Parameter=" & oParameter.Name & "|" & Txt(CDbl(oParameter.Value)))
            Next
            For Each oMaterial As Material In mMaterials
                Lines.Add("Material=" & oMaterial.Name)
            Next
            If oDef.Material IsNot Nothing Then Lines.Add("ActiveMaterial=" & oDef.Material.Name)
            For Each oPlane As WorkPlane In oDef.WorkPlanes
                Lines.Add("WorkPlane=" & oPlane.Name)
            Next
            For Each oPoint As WorkPoint In oDef.WorkPoints
                Lines.Add("WorkPoint=" & oPoint.Name)
            Next
            If TypeOf oDef Is SheetMetalComponentDefinition Then
                Dim oSheetDef As SheetMetalComponentDefinition = CType(oDef, SheetMetalComponentDefinition)
                For Each oStyle As SheetMetalStyle In oSheetDef.SheetMetalStyles
                    Lines.Add("Style=" & String.Join("|", New String() {oStyle.Name, oStyle.Thickness, oStyle.UnfoldMethod.Name, oStyle.UnfoldMethod.kFactor, oStyle.BendRadius}))
                Next
                If oSheetDef.ActiveSheetMetalStyle IsNot Nothing Then Lines.Add("ActiveStyle=" & oSheetDef.ActiveSheetMetalStyle.Name)
            End If
        End Sub
    End Class

    Public Class AssemblyDocument
        Inherits Document

        Private mDefinition As AssemblyComponentDefinition

        Public Overrides ReadOnly Property DocumentType() As DocumentTypeEnum
            Get
                Return DocumentTypeEnum.kAssemblyDocumentObject
            End Get
        End Property

        Public Overrides ReadOnly Property Type() As ObjectTypeEnum
            Get
                Return ObjectTypeEnum.kAssemblyDocumentObject
            End Get
        End Property

        Public ReadOnly Property ComponentDefinition() As AssemblyComponentDefinition
            Get
                If mDefinition Is Nothing Then mDefinition = New AssemblyComponentDefinition(mApplication)
                Return mDefinition
            End Get
        End Property

        Protected Overrides Sub ReadEntry(ByVal Key As String, ByVal Fields() As String)
            Dim oDef As AssemblyComponentDefinition = ComponentDefinition
            Select Case Key
                Case "Occurrence"
                    Dim oMatrix As New Matrix
                    For i As Integer = 0 To 15
                        oMatrix.Cell(i \ 4 + 1, i Mod 4 + 1) = Num(Fields(2 + i))
                    Next
                    oDef.Occurrences.Add(Fields(0), oMatrix).Grounded = Boolean.Parse(Fields(1))
                Case "Constraint"
                    oDef.Constraints.Add(New AssemblyConstraint(Fields(0), _
                        oDef.Occurrences.Item(CInt(Fields(1))).Proxy(Fields(2)), oDef.Occurrences.Item(CInt(Fields(3))).Proxy(Fields(4)), Num(Fields(5))))
            End Select
        End Sub

        Protected Overrides Sub WriteEntries(ByVal Lines As List(Of String))
            Dim oDef As AssemblyComponentDefinition = ComponentDefinition
            For Each oOcc As ComponentOccurrence In oDef.Occurrences
                Dim strCells As New List(Of String)
                For i As Integer = 0 To 15
                    strCells.Add(Txt(oOcc.Transformation.Cell(i \ 4 + 1, i Mod 4 + 1)))
                Next
                Lines.Add("Occurrence=" & oOcc.FileName & "|" & oOcc.Grounded & "|" & String.Join("|", strCells.ToArray()))
            Next
            For Each oConstraint As AssemblyConstraint In oDef.Constraints
                Lines.Add("Constraint=" & String.Join("|", New String() {oConstraint.Kind, _
                    CStr(oDef.Occurrences.IndexOf(oConstraint.EntityOne.ContainingOccurrence)), oConstraint.EntityOne.Name, _
                    CStr(oDef.Occurrences.IndexOf(oConstraint.EntityTwo.ContainingOccurrence)), oConstraint.EntityTwo.Name, Txt(oConstraint.Offset)}))
            Next
        End Sub
    End Class

End Namespace
