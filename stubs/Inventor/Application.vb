' Stand-in for the CAD host's API (Autodesk Inventor's interop assembly, namespace Inventor), which is
' not to be had here. It holds only the members the add-in calls, written from those calls: the
' application, its documents (kept in memory and in a plain text form of this stand-in's own, see
' Document.vb), the command manager and the command bars. Views and cameras change nothing.
Imports System.Collections.Generic

Namespace Inventor

    Public Enum CommandTypesEnum
        kShapeEditCmdType = 1
    End Enum

    Public Enum ButtonDisplayEnum
        kDisplayTextInLearningMode = 2
    End Enum

    Public Enum CommandBarTypeEnum
        kRegularCmdBar = 1
    End Enum

    Public Enum ViewOrientationTypeEnum
        kIsoTopRightViewOrientation = 10759
    End Enum

    Public Interface ApplicationAddInServer
        Sub Activate(ByVal AddInSiteObject As ApplicationAddInSite, ByVal FirstTime As Boolean)
        Sub Deactivate()
        ReadOnly Property Automation() As Object
        Sub ExecuteCommand(ByVal CommandID As Integer)
    End Interface

    ''' <summary>What the host hands an add-in when it loads it.</summary>
    Public Class ApplicationAddInSite
        Private mApplication As Application
        Public Sub New(ByVal oApplication As Application)
            mApplication = oApplication
        End Sub
        Public ReadOnly Property Application() As Application
            Get
                Return mApplication
            End Get
        End Property
    End Class

    Public Class Application
        ''' <summary>The registry key where the host keeps its serial number.</summary>
        Public Const RegistryKey As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Autodesk\Inventor\RegistryVersion13.0"

        Private mDocuments As Documents
        Private mCommandManager As New CommandManager
        Private mUserInterfaceManager As New UserInterfaceManager
        Private mTransientGeometry As New TransientGeometry
        Private mActiveView As New View
        Private mFileManager As New FileManager

        ''' <summary>Starts the host; like an installed host, it keeps its serial number in the registry.</summary>
        Public Sub New(ByVal SerialNumber As String)
            mDocuments = New Documents(Me)
            Microsoft.Win32.Registry.SetValue(RegistryKey, "SerialNumber", SerialNumber)
        End Sub

        Public ReadOnly Property Documents() As Documents
            Get
                Return mDocuments
            End Get
        End Property

        Public ReadOnly Property ActiveDocument() As Document
            Get
                Return mDocuments.Active
            End Get
        End Property

        Public ReadOnly Property CommandManager() As CommandManager
            Get
                Return mCommandManager
            End Get
        End Property

        Public ReadOnly Property UserInterfaceManager() As UserInterfaceManager
            Get
                Return mUserInterfaceManager
            End Get
        End Property

        Public ReadOnly Property TransientGeometry() As TransientGeometry
            Get
                Return mTransientGeometry
            End Get
        End Property

        Public ReadOnly Property ActiveView() As View
            Get
                Return mActiveView
            End Get
        End Property

        Public ReadOnly Property FileManager() As FileManager
            Get
                Return mFileManager
            End Get
        End Property

        Public Sub CreateFileDialog(ByRef Dialog As FileDialog)
            Dialog = New FileDialog
        End Sub
    End Class

    ''' <summary>The host's own file dialog; this stand-in shows nothing and keeps the file name it was given.</summary>
    Public Class FileDialog
        Public Filter As String
        Public FilterIndex As Integer
        Public DialogTitle As String
        Public InitialDirectory As String
        Public FileName As String
        Public CancelError As Boolean
        Public Sub ShowSave()
            If Not IO.Path.IsPathRooted(FileName) Then FileName = IO.Path.Combine(InitialDirectory, FileName)
        End Sub
    End Class

    Public Class FileManager
        ''' <summary>The host's default templates lie in Templates beside its interop assembly.</summary>
        Public Function GetTemplateFile(ByVal DocumentType As DocumentTypeEnum) As String
            Dim strDir As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(FileManager).Assembly.Location), "Templates")
            If DocumentType = DocumentTypeEnum.kAssemblyDocumentObject Then Return IO.Path.Combine(strDir, "Standard.iam")
            Return IO.Path.Combine(strDir, "Standard.ipt")
        End Function
    End Class

    Public Class View
        Private mCamera As New Camera
        Public ReadOnly Property Camera() As Camera
            Get
                Return mCamera
            End Get
        End Property
    End Class

    Public Class Camera
        Public ViewOrientationType As ViewOrientationTypeEnum
        Public Sub Apply()
        End Sub
        Public Sub Fit()
        End Sub
    End Class

    Public Class NameValueMap
    End Class

    Public Class CommandManager
        Private mControlDefinitions As New ControlDefinitions
        Public ReadOnly Property ControlDefinitions() As ControlDefinitions
            Get
                Return mControlDefinitions
            End Get
        End Property
    End Class

    Public Class ControlDefinitions
        Private mItems As New Dictionary(Of String, ButtonDefinition)

        Public Function AddButtonDefinition(ByVal DisplayName As String, ByVal InternalName As String, ByVal Classification As CommandTypesEnum, _
                Optional ByVal ClientId As Object = Nothing, Optional ByVal DescriptionText As String = "", Optional ByVal ToolTipText As String = "", _
                Optional ByVal StandardIcon As Object = Nothing, Optional ByVal LargeIcon As Object = Nothing, _
                Optional ByVal ButtonDisplay As ButtonDisplayEnum = ButtonDisplayEnum.kDisplayTextInLearningMode) As ButtonDefinition
            ' As the host does, an internal name can be defined only once.
            If mItems.ContainsKey(InternalName) Then Throw New ArgumentException("Control definition already exists: " & InternalName)
            Dim oDef As New ButtonDefinition(DisplayName, InternalName, StandardIcon)
            mItems.Add(InternalName, oDef)
            Return oDef
        End Function

        Default Public ReadOnly Property Item(ByVal InternalName As String) As ButtonDefinition
            Get
                Return mItems(InternalName)
            End Get
        End Property
    End Class

    Public Class ButtonDefinition
        Public Event OnExecute(ByVal Context As NameValueMap)
        Public ReadOnly DisplayName As String
        Public ReadOnly InternalName As String
        Public ReadOnly StandardIcon As Object

        Public Sub New(ByVal strDisplayName As String, ByVal strInternalName As String, ByVal oStandardIcon As Object)
            DisplayName = strDisplayName
            InternalName = strInternalName
            StandardIcon = oStandardIcon
        End Sub

        ''' <summary>What the host does when the user clicks the button.</summary>
        Public Sub Execute()
            RaiseEvent OnExecute(New NameValueMap)
        End Sub
    End Class

    Public Class UserInterfaceManager
        Private mCommandBars As New CommandBars
        Public ReadOnly Property CommandBars() As CommandBars
            Get
                Return mCommandBars
            End Get
        End Property
    End Class

    ''' <summary>Command bars by internal name; the host's assembly panel bar is there from the start.</summary>
    Public Class CommandBars
        Private mItems As New Dictionary(Of String, CommandBar)

        Public Sub New()
            Add("Assembly Panel", "AMxAssemblyPanelCmdBar", CommandBarTypeEnum.kRegularCmdBar)
        End Sub

        Public Function Add(ByVal DisplayName As String, ByVal InternalName As String, Optional ByVal BarType As CommandBarTypeEnum = CommandBarTypeEnum.kRegularCmdBar) As CommandBar
            If mItems.ContainsKey(InternalName) Then Throw New ArgumentException("Command bar already exists: " & InternalName)
            Dim oBar As New CommandBar
            mItems.Add(InternalName, oBar)
            Return oBar
        End Function

        Default Public ReadOnly Property Item(ByVal InternalName As String) As CommandBar
            Get
                Return mItems(InternalName)
            End Get
        End Property
    End Class

    Public Class CommandBar
        Private mControls As New CommandBarControls
        Public ReadOnly Property Controls() As CommandBarControls
            Get
                Return mControls
            End Get
        End Property
    End Class

    Public Class CommandBarControls
        Private mItems As New List(Of ButtonDefinition)

        ''' <summary>Before is the 1-based position to insert at; 0 puts the button at the end.</summary>
        Public Sub AddButton(ByVal Definition As ButtonDefinition, Optional ByVal Before As Integer = 0)
            If Before > 0 Then mItems.Insert(Before - 1, Definition) Else mItems.Add(Definition)
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Integer) As ButtonDefinition
            Get
                Return mItems(Index - 1)
            End Get
        End Property
    End Class

End Namespace
