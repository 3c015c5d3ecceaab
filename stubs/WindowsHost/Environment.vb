' Stand-in for the Windows host: Windows' known Program Files folder, which Mono leaves empty on
' Linux. It gives the ProgramFiles environment variable, as Windows sets it (C:\Program Files).
' Being in the global namespace, it is found ahead of System.Environment by unqualified callers.
Public NotInheritable Class Environment

    Public Enum SpecialFolder
        ProgramFiles
    End Enum

    Public Shared Function GetFolderPath(ByVal folder As SpecialFolder) As String
        Return System.Environment.GetEnvironmentVariable("ProgramFiles")
    End Function

End Class
