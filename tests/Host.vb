Imports System.Windows.Forms
Imports System.Reflection

''' <summary>
''' Plays the host's part as the example does, and the user's part where the add-in opens a modal
''' window: each answer waits for the next window that comes up and handles it.
''' </summary>
Friend Module Host

    Friend ReadOnly AddInFolder As String = IO.Path.GetDirectoryName(GetType(SheetMetalParts.SheetMetalParts.StandardAddInServer).Assembly.Location)
    Friend ReadOnly LicenceFile As String = IO.Path.Combine(AddInFolder, "Licence.lic")

    ''' <summary>The host stand-in with a new assembly saved in a folder of its own and active.</summary>
    Friend Function StartHost(Optional ByVal Saved As Boolean = True) As Inventor.Application
        Dim oApp As New Inventor.Application("400-12345678")
        Dim strFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "smp-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(strFolder)
        Dim oAsm As Inventor.Document = oApp.Documents.Add(Inventor.DocumentTypeEnum.kAssemblyDocumentObject)
        If Saved Then oAsm.SaveAs(IO.Path.Combine(strFolder, "Duct.iam"), False)
        Return oApp
    End Function

    ''' <summary>The add-in's settings (My.Settings).</summary>
    Friend Function Settings() As Configuration.ApplicationSettingsBase
        Return GetType(SheetMetalParts.SheetMetalParts.StandardAddInServer).Assembly.GetType("SheetMetalParts.My.MySettings").GetProperty("Default").GetValue(Nothing, Nothing)
    End Function

    ''' <summary>A value of the add-in's settings, as its windows show it; a blank one fails.</summary>
    Friend Function Setting(ByVal strName As String) As String
        Dim strValue As String = CStr(Settings()(strName))
        If strValue = "" Then Throw New InvalidOperationException("The setting " & strName & " is blank")
        Return strValue
    End Function

    ''' <summary>A control of a form by name, wherever it sits.</summary>
    Friend Function Find(ByVal oForm As Control, ByVal strName As String) As Control
        Return oForm.Controls.Find(strName, True)(0)
    End Function

    ''' <summary>A private member of an object (a WithEvents one is kept as _Name), read by reflection.</summary>
    Friend Function Field(ByVal oObject As Object, ByVal strName As String) As Object
        Dim oField As FieldInfo = oObject.GetType().GetField(strName, BindingFlags.NonPublic Or BindingFlags.Instance)
        If oField Is Nothing Then oField = oObject.GetType().GetField("_" & strName, BindingFlags.NonPublic Or BindingFlags.Instance)
        Return oField.GetValue(oObject)
    End Function

    ''' <summary>Lets the add-in's timers and windows run for a while.</summary>
    Friend Sub Pump(ByVal Milliseconds As Integer)
        Dim dEnd As Date = Now.AddMilliseconds(Milliseconds)
        Do While Now < dEnd
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

End Module

''' <summary>
''' Answers the windows a click opens, in order. Start it before the click; each answer is given the
''' next window that opens and clicks or closes it. Message texts are kept in Messages.
''' </summary>
Friend Class Answers
    Implements IDisposable

    Private mQueue As New Queue(Of Action(Of Form))
    Private mSeen As New List(Of Form)
    Private WithEvents mTimer As New Timer With {.Interval = 100}
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Windows As New List(Of String)
    ''' <summary>The file names the save dialogs proposed.</summary>
    Public Shared ReadOnly Proposed As New List(Of String)

    Public Sub New(ByVal ParamArray Handlers() As Action(Of Form))
        Proposed.Clear()
        For Each oHandler As Action(Of Form) In Handlers
            mQueue.Enqueue(oHandler)
        Next
        For Each oForm As Form In Application.OpenForms
            mSeen.Add(oForm)
        Next
        mTimer.Start()
    End Sub

    ''' <summary>Clicks the message box's button with that text (OK, Yes, No).</summary>
    Public Shared Function Click(ByVal strButton As String) As Action(Of Form)
        Return Sub(oForm As Form)
                   For Each oButton As Button In CType(Host.Field(oForm, "buttons"), Button())
                       If oButton IsNot Nothing AndAlso oButton.Text.Replace("&", "") = strButton Then oButton.PerformClick() : Exit Sub
                   Next
                   Throw New InvalidOperationException("No button " & strButton)
               End Sub
    End Function

    ''' <summary>Answers the save dialog with that file in the given folder.</summary>
    Public Shared Function SaveAs(ByVal strFile As String) As Action(Of Form)
        Return Sub(oForm As Form)
                   For Each oControl As Control In oForm.Controls
                       ' The file name box is the one plain, editable combo box of the dialog.
                       If oControl.GetType() Is GetType(ComboBox) AndAlso CType(oControl, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then
                           Proposed.Add(oControl.Text)
                           oControl.Text = strFile
                           Exit For
                       End If
                   Next
                   oForm.AcceptButton.PerformClick()
               End Sub
    End Function

    Public Shared ReadOnly Cancel As Action(Of Form) = Sub(oForm As Form) oForm.CancelButton.PerformClick()
    Public Shared ReadOnly CloseIt As Action(Of Form) = Sub(oForm As Form) oForm.Close()

    Private Sub mTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mTimer.Tick
        For Each oForm As Form In Application.OpenForms
            If mSeen.Contains(oForm) OrElse Not oForm.Visible Then Continue For
            mSeen.Add(oForm)
            ' A dialog may come up again in the same window (the save dialog does), so a hidden one counts as new.
            AddHandler oForm.VisibleChanged, Sub(s, a) If Not oForm.Visible Then mSeen.Remove(oForm)
            If oForm.GetType().Name = "MessageBoxForm" Then Messages.Add(CStr(Host.Field(oForm, "msgbox_text")))
            Windows.Add(oForm.GetType().Name)
            If mQueue.Count > 0 Then mQueue.Dequeue()(oForm)
            Exit For
        Next
    End Sub

    ''' <summary>Every answer has been given.</summary>
    Public ReadOnly Property Done() As Boolean
        Get
            Return mQueue.Count = 0
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Stop()
    End Sub
End Class
