' Stand-in for the CAD host's component definitions, parameters, materials, sheet-metal styles, work
' geometry, occurrences, constraints and transient geometry (part of the Inventor API stand-in, see
' Application.vb). Collections are 1-based and take an index or a name, as the host's do.
Imports System.Collections.Generic

Namespace Inventor

    Public Class NamedCollection(Of T As NamedItem)
        Implements IEnumerable

        Protected mItems As New List(Of T)

        Friend Sub Add(ByVal oItem As T)
            mItems.Add(oItem)
        End Sub

        ''' <summary>A name the collection does not hold fails, as the host does.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As T
            Get
                If TypeOf Index Is String Then
                    For Each oItem As T In mItems
                        If oItem.Name = CStr(Index) Then Return oItem
                    Next
                    Throw New ArgumentException("The parameter is incorrect: " & CStr(Index))
                End If
                Return mItems(CInt(Index) - 1)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mItems.GetEnumerator()
        End Function
    End Class

    Public Class NamedItem
        Public ReadOnly Name As String
        Public Sub New(ByVal strName As String)
            Name = strName
        End Sub
    End Class

    Public Class Parameters
        Inherits NamedCollection(Of Parameter)
        Friend Overloads Sub Add(ByVal strName As String, ByVal dValue As Double)
            Add(New Parameter(strName, dValue))
        End Sub
    End Class

    ''' <summary>A model parameter; Value is in the host's units (cm, radians).</summary>
    Public Class Parameter
        Inherits NamedItem
        Public Value As Object

        Public Sub New(ByVal strName As String, ByVal dValue As Double)
            MyBase.New(strName)
            Value = dValue
        End Sub

        ''' <summary>An expression is a number with an optional unit; without one it is in millimetres.</summary>
        Public Property Expression() As String
            Get
                ' Unlike the host, which gives back the expression as it was entered (a unit other
                ' than mm, or a formula naming other parameters), this getter always reports the
                ' stored value in millimetres, so a Value of 0.25 (cm) reads as 2.5 mm whatever
                ' text set it.
                Return Document.Txt(CDbl(Value) * 10) & " mm"
            End Get
            Set(ByVal value As String)
                Dim strParts() As String = value.Trim().Split(" "c)
                Dim dNumber As Double = Document.Num(strParts(0).Replace(","c, "."c))
                ' Only "cm" is recognised as a unit and every other unit counts as millimetres, so
                ' "1 in" stores 0.1 here where the host would store 2.54; the host also evaluates
                ' formulas and parameter names, which this setter does not.
                If strParts.Length > 1 AndAlso strParts(1) = "cm" Then Me.Value = dNumber Else Me.Value = dNumber / 10
            End Set
        End Property
    End Class

    Public Class Materials
        Inherits NamedCollection(Of Material)
    End Class

    Public Class Material
        Inherits NamedItem
        Public Sub New(ByVal strName As String)
            MyBase.New(strName)
        End Sub
        ''' <summary>The stand-in's materials are the part's own already.</summary>
        Public Sub ConvertToLocal()
        End Sub
    End Class

    Public Class WorkPlanes
        Inherits NamedCollection(Of WorkPlane)
    End Class

    Public Class WorkPlane
        Inherits NamedItem
        Public Sub New(ByVal strName As String)
            MyBase.New(strName)
        End Sub
    End Class

    Public Class WorkPoints
        Inherits NamedCollection(Of WorkPoint)
    End Class

    Public Class WorkPoint
        Inherits NamedItem
        Public Sub New(ByVal strName As String)
            MyBase.New(strName)
        End Sub
    End Class

    ''' <summary>Work geometry of a part as seen in an assembly, through one occurrence.</summary>
    Public Class GeometryProxy
        Inherits NamedItem
        Public ReadOnly ContainingOccurrence As ComponentOccurrence
        Public Sub New(ByVal oOccurrence As ComponentOccurrence, ByVal strName As String)
            MyBase.New(strName)
            ContainingOccurrence = oOccurrence
        End Sub
    End Class

    Public Class WorkPlaneProxy
        Inherits GeometryProxy
        Public Sub New(ByVal oOccurrence As ComponentOccurrence, ByVal strName As String)
            MyBase.New(oOccurrence, strName)
        End Sub
    End Class

    Public Class WorkPointProxy
        Inherits GeometryProxy
        Public Sub New(ByVal oOccurrence As ComponentOccurrence, ByVal strName As String)
            MyBase.New(oOccurrence, strName)
        End Sub
    End Class

    Public Class ComponentDefinition
        Private mWorkPlanes As New WorkPlanes
        Private mWorkPoints As New WorkPoints
        Public ReadOnly Property WorkPlanes() As WorkPlanes
            Get
                Return mWorkPlanes
            End Get
        End Property
        Public ReadOnly Property WorkPoints() As WorkPoints
            Get
                Return mWorkPoints
            End Get
        End Property
    End Class

    Public Class PartComponentDefinition
        Inherits ComponentDefinition
        Private mParameters As New Parameters
        Public Material As Material
        Public ReadOnly Property Parameters() As Parameters
            Get
                Return mParameters
            End Get
        End Property
    End Class

    Public Class SheetMetalComponentDefinition
        Inherits PartComponentDefinition
        Private mStyles As New SheetMetalStyles
        Public ActiveSheetMetalStyle As SheetMetalStyle

        Public ReadOnly Property SheetMetalStyles() As SheetMetalStyles
            Get
                Return mStyles
            End Get
        End Property

        Public ReadOnly Property Thickness() As Parameter
            Get
                Return Parameters.Item("Thickness")
            End Get
        End Property
    End Class

    Public Class SheetMetalStyles
        Inherits NamedCollection(Of SheetMetalStyle)
    End Class

    ''' <summary>Thickness, bend radius and k-factor are expressions with their units, as the host gives them.</summary>
    Public Class SheetMetalStyle
        Inherits NamedItem
        Private mDefinition As SheetMetalComponentDefinition
        Public ReadOnly Thickness As String
        Public ReadOnly BendRadius As String
        Public ReadOnly UnfoldMethod As UnfoldMethod

        Friend Sub New(ByVal oDefinition As SheetMetalComponentDefinition, ByVal Fields() As String)
            MyBase.New(Fields(0))
            mDefinition = oDefinition
            Thickness = Fields(1)
            UnfoldMethod = New UnfoldMethod(Fields(2), Fields(3))
            BendRadius = Fields(4)
        End Sub

        ''' <summary>Makes this the part's style; the part takes its thickness.</summary>
        Public Sub Activate()
            mDefinition.ActiveSheetMetalStyle = Me
            mDefinition.Thickness.Expression = Thickness
        End Sub
    End Class

    Public Class UnfoldMethod
        Inherits NamedItem
        Public kFactor As String
        Public Sub New(ByVal strName As String, ByVal strKFactor As String)
            MyBase.New(strName)
            kFactor = strKFactor
        End Sub
    End Class

    Public Class AssemblyComponentDefinition
        Inherits ComponentDefinition
        Private mOccurrences As ComponentOccurrences
        Private mConstraints As New AssemblyConstraints
        Friend Sub New(ByVal oApplication As Application)
            mOccurrences = New ComponentOccurrences(oApplication)
        End Sub
        Public ReadOnly Property Occurrences() As ComponentOccurrences
            Get
                Return mOccurrences
            End Get
        End Property
        Public ReadOnly Property Constraints() As AssemblyConstraints
            Get
                Return mConstraints
            End Get
        End Property
    End Class

    Public Class ComponentOccurrences
        Inherits NamedCollection(Of ComponentOccurrence)
        Private mApplication As Application

        Friend Sub New(ByVal oApplication As Application)
            mApplication = oApplication
        End Sub

        ''' <summary>Places the document saved in that file, moved by the matrix.</summary>
        Public Overloads Function Add(ByVal FullDocumentName As String, ByVal Position As Matrix) As ComponentOccurrence
            Dim oDoc As Document = Document.Load(FullDocumentName, mApplication)
            Dim n As Integer = 1
            For Each oOcc As ComponentOccurrence In mItems
                If oOcc.FileName = oDoc.FullFileName Then n += 1
            Next
            Dim oNew As New ComponentOccurrence(IO.Path.GetFileNameWithoutExtension(oDoc.FullFileName) & ":" & n, oDoc, Position)
            Add(oNew)
            Return oNew
        End Function

        Friend Function IndexOf(ByVal oOcc As ComponentOccurrence) As Integer
            Return mItems.IndexOf(oOcc) + 1
        End Function
    End Class

    Public Class ComponentOccurrence
        Inherits NamedItem
        Private mDocument As Document
        Public Grounded As Boolean
        Public Transformation As Matrix

        Friend Sub New(ByVal strName As String, ByVal oDoc As Document, ByVal oMatrix As Matrix)
            MyBase.New(strName)
            mDocument = oDoc
            Transformation = oMatrix
        End Sub

        Public ReadOnly Property FileName() As String
            Get
                Return mDocument.FullFileName
            End Get
        End Property

        Public ReadOnly Property Definition() As ComponentDefinition
            Get
                Return CObj(mDocument).ComponentDefinition
            End Get
        End Property

        Public Sub CreateGeometryProxy(ByVal Geometry As Object, ByRef Result As Object)
            If TypeOf Geometry Is WorkPoint Then
                Result = New WorkPointProxy(Me, CType(Geometry, WorkPoint).Name)
            Else
                ' Anything that is not a work point is cast as a work plane, so passing a face,
                ' edge or work axis fails with a cast error here, while the host makes proxies for
                ' those as well.
                Result = New WorkPlaneProxy(Me, CType(Geometry, WorkPlane).Name)
            End If
        End Sub

        Friend Function Proxy(ByVal strName As String) As GeometryProxy
            For Each oPoint As WorkPoint In Definition.WorkPoints
                If oPoint.Name = strName Then Return New WorkPointProxy(Me, strName)
            Next
            Return New WorkPlaneProxy(Me, Definition.WorkPlanes.Item(strName).Name)
        End Function
    End Class

    Public Class AssemblyConstraints
        Inherits NamedCollection(Of AssemblyConstraint)

        Public Function AddFlushConstraint(ByVal EntityOne As Object, ByVal EntityTwo As Object, ByVal Offset As Object) As AssemblyConstraint
            ' Every flush constraint is named "Flush" and every mate "Mate", whereas the host
            ' numbers them (such as "Flush:1", "Mate:2"), so looking one up by name here returns
            ' the first constraint of that kind.
            Dim oNew As New AssemblyConstraint("Flush", EntityOne, EntityTwo, CDbl(Offset))
            Add(oNew)
            Return oNew
        End Function

        Public Function AddMateConstraint(ByVal EntityOne As Object, ByVal EntityTwo As Object, ByVal Offset As Object) As AssemblyConstraint
            Dim oNew As New AssemblyConstraint("Mate", EntityOne, EntityTwo, CDbl(Offset))
            Add(oNew)
            Return oNew
        End Function
    End Class

    ''' <summary>A constraint is recorded, not solved.</summary>
    Public Class AssemblyConstraint
        Inherits NamedItem
        Public ReadOnly Kind As String
        Public ReadOnly EntityOne As GeometryProxy
        Public ReadOnly EntityTwo As GeometryProxy
        Public ReadOnly Offset As Double
        Friend Sub New(ByVal strKind As String, ByVal oOne As GeometryProxy, ByVal oTwo As GeometryProxy, ByVal dOffset As Double)
            MyBase.New(strKind)
            Kind = strKind
            EntityOne = oOne
            EntityTwo = oTwo
            Offset = dOffset
        End Sub
    End Class

    Public Class TransientGeometry
        Public Function CreateMatrix() As Matrix
            Return New Matrix
        End Function
        Public Function CreateVector(Optional ByVal XCoord As Double = 0, Optional ByVal YCoord As Double = 0, Optional ByVal ZCoord As Double = 0) As Vector
            Return New Vector(XCoord, YCoord, ZCoord)
        End Function
        Public Function CreatePoint(Optional ByVal XCoord As Double = 0, Optional ByVal YCoord As Double = 0, Optional ByVal ZCoord As Double = 0) As Point
            Return New Point(XCoord, YCoord, ZCoord)
        End Function
    End Class

    Public Class Vector
        Public X, Y, Z As Double
        Public Sub New(ByVal dX As Double, ByVal dY As Double, ByVal dZ As Double)
            X = dX : Y = dY : Z = dZ
        End Sub
    End Class

    Public Class Point
        Public X, Y, Z As Double
        Public Sub New(ByVal dX As Double, ByVal dY As Double, ByVal dZ As Double)
            X = dX : Y = dY : Z = dZ
        End Sub
    End Class

    ''' <summary>A 4x4 transformation, the identity when created.</summary>
    Public Class Matrix
        Private m(3, 3) As Double

        Public Sub New()
            For i As Integer = 0 To 3
                m(i, i) = 1
            Next
        End Sub

        Public Property Cell(ByVal Row As Integer, ByVal Column As Integer) As Double
            Get
                Return m(Row - 1, Column - 1)
            End Get
            Set(ByVal value As Double)
                m(Row - 1, Column - 1) = value
            End Set
        End Property

        ''' <summary>Sets the matrix to a turn by Angle (radians) about the axis through Center.</summary>
        Public Sub SetToRotation(ByVal Angle As Double, ByVal Axis As Vector, ByVal Center As Point)
            Dim dLen As Double = Math.Sqrt(Axis.X ^ 2 + Axis.Y ^ 2 + Axis.Z ^ 2)
            Dim u() As Double = {Axis.X / dLen, Axis.Y / dLen, Axis.Z / dLen}
            Dim c() As Double = {Center.X, Center.Y, Center.Z}
            Dim dCos As Double = Math.Cos(Angle), dSin As Double = Math.Sin(Angle)
            Dim k(,) As Double = {{0, -u(2), u(1)}, {u(2), 0, -u(0)}, {-u(1), u(0), 0}}
            For i As Integer = 0 To 2
                For j As Integer = 0 To 2
                    m(i, j) = If(i = j, dCos, 0) + dSin * k(i, j) + (1 - dCos) * u(i) * u(j)
                Next
            Next
            For i As Integer = 0 To 2
                m(i, 3) = c(i) - (m(i, 0) * c(0) + m(i, 1) * c(1) + m(i, 2) * c(2))
                m(3, i) = 0
            Next
            m(3, 3) = 1
        End Sub
    End Class

End Namespace
