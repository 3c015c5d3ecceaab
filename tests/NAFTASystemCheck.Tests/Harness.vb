Imports System.IO
Imports System.Reflection
Imports System.Security.Principal
Imports Microsoft.Win32

' The tests share one machine, registry, log and display, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as its user would: the machine is a WMI repository file (WMI_REPOSITORY),
''' UAC and Windows Firewall are registry values under the run's own MONO_REGISTRY_PATH, and the log
''' is read from the Documents folder of the run's own HOME. Each test starts on a Windows 7 machine
''' that passes every check, with both registry values absent and no log.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected Const PassingMachine As String =
        "[root\cimv2:Win32_OperatingSystem]" & vbLf & "Caption=Microsoft Windows 7 Professional" & vbLf & "Version=6.1.7601" & vbLf &
        "[root\cimv2:Win32_LogicalDisk]" & vbLf & "Caption=C:" & vbLf & "FreeSpace=85899345920" & vbLf &
        "[root\cimv2:Win32_ComputerSystem]" & vbLf & "TotalPhysicalMemory=4294967296" & vbLf &
        "[root\cimv2:Win32_Processor]" & vbLf & "MaxClockSpeed=2400" & vbLf &
        "[root\cimv2:Win32_VideoController]" & vbLf & "Availability=3" & vbLf & "CurrentHorizontalResolution=1280" & vbLf & "CurrentVerticalResolution=1024" & vbLf &
        "[root\cimv2:Win32_Group]" & vbLf & "Name=Users" & vbLf & "LocalAccount=True" & vbLf &
        "[root\cimv2:Win32_Group]" & vbLf & "Name=Administrators" & vbLf & "LocalAccount=True" & vbLf
    Protected Const UacKey As String = "HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System"
    Protected Const FirewallKey As String = "HKEY_LOCAL_MACHINE\System\CurrentControlSet\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile"
    Protected Shared ReadOnly LogFile As String = Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments), "mvci-sw-system-check-log.txt")

    Protected Sub New()
        ' The user's principal, as My.Application sets it at start (AuthenticationMode.Windows).
        Threading.Thread.CurrentPrincipal = New WindowsPrincipal(WindowsIdentity.GetCurrent())
        UseMachine(PassingMachine)
        System.Environment.SetEnvironmentVariable("ProgramFiles", "C:\Program Files")
        SetRegistry(UacKey, "EnableLUA", Nothing)
        SetRegistry(FirewallKey, "EnableFirewall", Nothing)
        File.Delete(LogFile)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub

    Protected Shared Sub UseMachine(ByVal repository As String)
        Dim file As String = Path.Combine(System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal), "machine.txt")
        IO.File.WriteAllText(file, repository)
        System.Environment.SetEnvironmentVariable("WMI_REPOSITORY", file)
    End Sub

    Protected Shared Function Product(ByVal wmiNamespace As String, ByVal wmiClass As String, ByVal displayName As String, ByVal productState As String) As String
        Return "[" & wmiNamespace & ":" & wmiClass & "]" & vbLf & "displayName=" & displayName & vbLf &
            If(productState Is Nothing, "", "productState=" & productState & vbLf)
    End Function

    ''' <summary>Sets a DWORD value, or removes it when value is Nothing.</summary>
    Protected Shared Sub SetRegistry(ByVal key As String, ByVal name As String, ByVal value As Object)
        If value IsNot Nothing Then
            Registry.SetValue(key, name, value)
        Else
            Using subKey As RegistryKey = Registry.LocalMachine.OpenSubKey(key.Substring(key.IndexOf("\"c) + 1), True)
                If subKey IsNot Nothing Then subKey.DeleteValue(name, False)
            End Using
        End If
    End Sub

    ''' <summary>Starts the built program under Mono, as the README's start command does.</summary>
    Protected Shared Function StartProgram() As Process
        Return Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "NAFTASystemCheck.exe") & """") With {.UseShellExecute = False})
    End Function

    ''' <summary>Waits for the log to hold a whole run, and returns it.</summary>
    Protected Shared Function WaitForLog() As String
        For attempt As Integer = 1 To 300
            If File.Exists(LogFile) AndAlso File.ReadAllText(LogFile).Contains("System Check Warnings Addressed") Then Return File.ReadAllText(LogFile)
            Threading.Thread.Sleep(100)
        Next
        Return ""
    End Function

    ''' <summary>Shows a new main window, whose Shown handler runs the check, as at start.</summary>
    Protected Shared Function ShowMainForm() As MainForm
        Dim form As New MainForm
        form.Show()
        Return form
    End Function

    Protected Shared Function Shown(ByVal form As Form, ByVal controlName As String) As String
        Return form.Controls.Find(controlName, True)(0).Text
    End Function

    Protected Shared Sub Click(ByVal form As Form, ByVal buttonName As String)
        DirectCast(form.Controls.Find(buttonName, True)(0), Button).PerformClick()
    End Sub

    Protected Shared Sub ClickLink(ByVal form As Form, ByVal linkName As String)
        Dim link As LinkLabel = DirectCast(form.Controls.Find(linkName, True)(0), LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>The log's last block, one line an entry.</summary>
    Protected Shared Function LastLogBlock() As String()
        Dim log As String = File.ReadAllText(LogFile)
        Return log.Substring(log.LastIndexOf("Ixdalin MVCI")).Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>
    ''' While in use, answers each modal dialog that opens (message box or pop-up) by clicking the
    ''' button captioned with the next answer, and keeps the dialog's text.
    ''' </summary>
    Protected Class DialogAnswerer
        Implements IDisposable

        Public ReadOnly Texts As New List(Of String)
        Private ReadOnly mAnswers As Queue(Of String)
        Private WithEvents mTimer As New Timer With {.Interval = 100}

        Public Sub New(ByVal ParamArray answers() As String)
            mAnswers = New Queue(Of String)(answers)
            mTimer.Start()
        End Sub

        Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs) Handles mTimer.Tick
            Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(form) form.Modal)
            If dialog Is Nothing Then Return
            Dim message As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Texts.Add(If(message IsNot Nothing, CStr(message.GetValue(dialog)), String.Join(vbLf, dialog.Controls.OfType(Of Label).Select(Function(label) label.Text))))
            Dim caption As String = If(mAnswers.Count > 0, mAnswers.Dequeue(), "")
            Dim button As Button = dialog.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = caption)
            If button IsNot Nothing Then button.PerformClick() Else dialog.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            mTimer.Dispose()
        End Sub
    End Class

End Class
