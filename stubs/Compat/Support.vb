' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which is not
' available here. It holds only the member the add-in calls.
Namespace Microsoft.VisualBasic.Compatibility.VB6

Public Module Support

    ''' <summary>
    ''' The real library hands back a COM picture (IPictureDisp); here the picture is the icon as a bitmap.
    ''' </summary>
    Public Function IconToIPicture(ByVal icon As System.Drawing.Icon) As Object
        If icon Is Nothing Then Return Nothing
        Return icon.ToBitmap()
    End Function

End Module

End Namespace
