''' <summary>
''' Appends text log entries to one file and keeps a numeric threshold, so only entries whose level
''' is at or above it are written. The constructor creates the folder if needed and appends a header
''' block with the time, user and comment. WriteLine then adds lines tagged with a timestamp, the
''' level and the calling method, while WriteData adds bare values. Each write opens, appends to and
''' closes the file again, and an entry can also be shown in a message box.
''' </summary>
Public Class InventorLog

    Public Enum LoggingLevel
        LogOff = 0
        Debug = 1
        Info = 2
        Warning = 3
        Err = 4
        Critical = 5
    End Enum
  
    Private intFileNumber As Integer ' does something
    Private FileName As String  ' name of file
    ''' <summary>
    ''' Threshold that WriteLine and WriteData compare against each entry's level.
    ''' </summary>
    Private intLogLevel As Integer ' Parse from Enum above

    Public Property LogLevel() As LoggingLevel
        Get
            Return intLogLevel
        End Get

        Set(ByVal Value As LoggingLevel)
            intLogLevel = Value
            ' Written at Critical, the highest level, so the change passes any threshold.
            WriteLine("Zmena urovne logovani na: " & intLogLevel, LoggingLevel.Critical)
        End Set

    End Property

    Public Sub New(ByVal strLogFileName As String, ByVal LogLevel As LoggingLevel, Optional ByVal Comment As String = Nothing)
        Try
            FileName = strLogFileName
            intLogLevel = LogLevel

            Dim oFileInfo As New System.IO.FileInfo(FileName)
            ' The folder is created only when the file is missing; a failure shows a message box,
            ' and the header write below is still tried.
            If Not oFileInfo.Exists Then
                Try
                    System.IO.Directory.CreateDirectory(oFileInfo.DirectoryName)
                Catch ex As Exception
                    MsgBox("Vytvoření adresáře " & oFileInfo.DirectoryName & " se nezdařilo. Vytvořte adresář ručně." & vbNewLine & ex.Message)
                End Try
            End If

            Dim StringStart As String = vbNewLine & vbNewLine & "-------------------------------------" & vbNewLine _
             & "| Date/Time: " & Now _
             & vbNewLine & "| User:      " & Environment.UserName _
             & vbNewLine & "| Comment:   " & Comment _
             & vbNewLine & "-------------------------------------" & vbNewLine

            ' Appending (True) creates the file if it is absent, so each new logger adds its
            ' header after earlier entries.
            My.Computer.FileSystem.WriteAllText(FileName, StringStart, True)

        Catch ex As Exception
            ' Errors are shown rather than thrown, so construction always completes.
            MsgBox("Inicializace logu se nezdařila" & vbNewLine & ex.Message, , My.Application.Info.AssemblyName)
        End Try
    End Sub

    Public Sub WriteLine(Optional ByVal Text As Object = "", _
                            Optional ByVal Level As LoggingLevel = 1, _
                            Optional ByVal UseTimeStamp As Boolean = True, _
                            Optional ByVal ShowMsgBox As Boolean = False, _
                            Optional ByVal WriteMethodName As Boolean = True _
                                                                               )
        If Level = LoggingLevel.LogOff Then Exit Sub
        ' With a threshold of Warning (3), for example, Info (2) is dropped and Err (4) is
        ' written.
        If Level >= intLogLevel Then

            Dim StringToWrite As String

            If UseTimeStamp Then
                StringToWrite = Now
            Else
                StringToWrite = vbNewLine
            End If

            ' Padding aligns the text column: " <Info> " (8 characters) grows to 10, while "
            ' <Critical> " (12) stays as it is.
            StringToWrite += (" <" & System.Enum.GetName(GetType(InventorLog.LoggingLevel), Level) & "> ").PadRight(10)

            If WriteMethodName Then
                Dim CustStackTrace As New StackTrace
                Dim CustStackFrame As StackFrame
                ' Frame 0 is WriteLine itself, so frame 1 names its caller; from the LogLevel
                ' setter that is set_LogLevel.
                CustStackFrame = CustStackTrace.GetFrame(1)
                Dim CustStackMethod As System.Reflection.MethodBase
                CustStackMethod = CustStackFrame.GetMethod()
                StringToWrite += CustStackMethod.Name & vbTab
            End If

            StringToWrite += Text.ToString & vbNewLine
            My.Computer.FileSystem.WriteAllText(FileName, StringToWrite, True)

            If ShowMsgBox Then
                Dim MsgBoxStyle As MsgBoxStyle = MsgBoxStyle.OkOnly
                ' Debug and any other level fall back to a plain OK box.
                Select Case Level
                    Case LoggingLevel.Info
                        MsgBoxStyle = MsgBoxStyle.Information
                    Case LoggingLevel.Warning
                        MsgBoxStyle = MsgBoxStyle.Exclamation
                    Case LoggingLevel.Err
                        MsgBoxStyle = MsgBoxStyle.Critical
                    Case LoggingLevel.Critical
                        MsgBoxStyle = MsgBoxStyle.Critical
                    Case Else
                        MsgBoxStyle = MsgBoxStyle.OkOnly
                End Select

                MsgBox(StringToWrite, MsgBoxStyle)
            End If
        End If
    End Sub

    Public Sub WriteData(Optional ByVal Value As Object = "", _
                        Optional ByVal Level As LoggingLevel = 1, _
                        Optional ByVal ShowMsgBox As Boolean = False _
                                                                       )
        If Level = LoggingLevel.LogOff Then Exit Sub
        If Level >= intLogLevel Then
            Dim StringToWrite As String
            ' No timestamp, level tag or method name is added, only the value's text and a line
            ' break.
            StringToWrite = Value.ToString & vbNewLine
            My.Computer.FileSystem.WriteAllText(FileName, StringToWrite, True)
            If ShowMsgBox Then
                MsgBox(StringToWrite)
            End If
        End If
    End Sub

End Class
