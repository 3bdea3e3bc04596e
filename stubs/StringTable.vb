' Stand-in for the program's hidden string table, which is not part of this project.
' It decodes nothing: each id comes back as its own text, so MySettings' typed
' properties name settings that do not exist (see README.md).
Friend NotInheritable Class StringTable
    Public Shared Function ahv(ByVal id As Integer) As String
        Return id.ToString(Global.System.Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
