' Sets the log file path in the user's Documents folder at startup and deletes any log left from
' an earlier run.
Namespace My
    
    Partial Friend Class MyApplication
        ''' <summary>
        ''' These public fields are filled in Startup, so code that reads them before that event
        ''' sees Nothing.
        ''' </summary>
        Public strLogFileLocation As String
        Public strLogFileName As String
        Public strLogFileFullyQualified As String

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

            strLogFileLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            strLogFileName = "mvci-sw-system-check-log.txt"
            strLogFileFullyQualified = strLogFileLocation & "\" & strLogFileName

            ' The existence check keeps DeleteFile from throwing when no earlier log exists.
            If My.Computer.FileSystem.FileExists(strLogFileFullyQualified) Then
                My.Computer.FileSystem.DeleteFile(strLogFileFullyQualified)
            End If

        End Sub

        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance

        End Sub
    End Class
End Namespace
