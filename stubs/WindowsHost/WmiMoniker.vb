' Stand-in for the Windows host: binds the winmgmts: moniker that GetObject resolves through COM on
' Windows. Being in the global namespace, this GetObject is found ahead of Microsoft.VisualBasic's.
Imports System.Management

Public Module WmiMoniker

    ''' <summary>
    ''' winmgmts:\\computer\namespace gives that namespace's services; any other path is handed on.
    ''' </summary>
    Public Function GetObject(ByVal PathName As String) As Object
        If Not PathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then
            Return Microsoft.VisualBasic.Interaction.GetObject(PathName)
        End If
        Dim path As String = PathName.Substring("winmgmts:".Length).TrimStart("\"c)
        Return New WmiServices(path.Substring(path.IndexOf("\"c) + 1))
    End Function

End Module

Public Class WmiServices
    Private ReadOnly mNamespace As String

    Friend Sub New(ByVal wmiNamespace As String)
        mNamespace = wmiNamespace
    End Sub

    Public Function ExecQuery(ByVal strQuery As String) As ManagementObjectCollection
        Return New ManagementObjectSearcher(mNamespace, strQuery).Get()
    End Function
End Class
