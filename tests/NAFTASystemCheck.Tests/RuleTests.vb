Imports System.Security.Principal

''' <summary>The rules that the system check rests on, related cases together.</summary>
Public Class RuleTests
    Inherits ProgramTest

    ''' <summary>
    ''' One product sits in the older root\SecurityCenter namespace, with versionNumber and
    ''' onAccessScanningEnabled in place of productState. One of each kind sits in
    ''' root\SecurityCenter2, so each OS version shows which namespace the check reads.
    ''' </summary>
    Private Shared ReadOnly SecurityCenterProducts As String =
        "[root\SecurityCenter:AntiVirusProduct]" & vbLf & "displayName=Old Antivirus" & vbLf & "versionNumber=2.0" & vbLf & "onAccessScanningEnabled=True" & vbLf &
        Product("root\SecurityCenter2", "AntiVirusProduct", "New Antivirus", "397312") &
        Product("root\SecurityCenter2", "AntiSpywareProduct", "New Antispyware", "397312") &
        Product("root\SecurityCenter2", "FirewallProduct", "New Firewall", "397312")

    <Fact>
    Public Sub OperatingSystemVersionDecidesSupportAndProductNamespaces()
        ' Version 5.1 reads only root\SecurityCenter. The antivirus name gets its versionNumber
        ' appended in strAVProduct1, no spyware or firewall product appears, and the one warning
        ' is the scanning antivirus.
        UseMachine(PassingMachine.Replace("Version=6.1.7601", "Version=5.1.2600") & SecurityCenterProducts)
        Dim form As MainForm = ShowMainForm()
        Assert.Equal({"Old Antivirus", "Scanning Enabled", "Warning"}, {Shown(form, "lblAVName1"), Shown(form, "lblAVResult1"), Shown(form, "lblAVStatus1")})
        Assert.Equal("Old Antivirus 2.0", form.strAVProduct1)
        Assert.Equal({"None Detected", "None Detected"}, {Shown(form, "lblSWName1"), Shown(form, "lblFWName1")})
        Assert.Equal("1 System warnings identified. Please address and re-run System Check.", Shown(form, "lblResultSummary"))

        ' Version 6.1, the default, and version 10.0 are both supported and read
        ' root\SecurityCenter2.
        UseMachine(PassingMachine & SecurityCenterProducts)
        ' Each ShowMainForm opens a fresh form that runs its own check. Earlier forms stay open
        ' until Dispose closes them.
        form = ShowMainForm()
        Assert.Equal({"New Antivirus", "New Antispyware", "New Firewall"}, {Shown(form, "lblAVName1"), Shown(form, "lblSWName1"), Shown(form, "lblFWName1")})
        Assert.Equal("OK", Shown(form, "lblWinOSStat"))

        UseMachine(PassingMachine.Replace("Version=6.1.7601", "Version=10.0.19045") & SecurityCenterProducts)
        form = ShowMainForm()
        Assert.Equal({"OK", "New Antivirus", "New Antispyware", "New Firewall"}, {Shown(form, "lblWinOSStat"), Shown(form, "lblAVName1"), Shown(form, "lblSWName1"), Shown(form, "lblFWName1")})

        ' Version 4.0 is unsupported: no product is read from either namespace, and the OS version
        ' is the one warning.
        UseMachine(PassingMachine.Replace("Version=6.1.7601", "Version=4.0.1381") & SecurityCenterProducts)
        form = ShowMainForm()
        Assert.Equal({"Warning", "Operating System not supported.", "Operating System version not supported."}, {Shown(form, "lblWinVerStat"), Shown(form, "lblWinOSDetails"), Shown(form, "lblOSVerInadequate")})
        Assert.Equal({"None Detected", "None Detected", "None Detected"}, {Shown(form, "lblAVName1"), Shown(form, "lblSWName1"), Shown(form, "lblFWName1")})
        Assert.Equal("1 System warnings identified. Please address and re-run System Check.", Shown(form, "lblResultSummary"))
    End Sub

    <Fact>
    Public Sub HardwareThresholdsAtTheirEdges()
        ' A second drive with no free space and a controller whose Availability is 8 are added.
        ' The asserts show neither is measured while ProgramFiles is on C:.
        Dim ignoredDrive As String = "[root\cimv2:Win32_LogicalDisk]" & vbLf & "Caption=D:" & vbLf & "FreeSpace=0" & vbLf
        Dim ignoredController As String = "[root\cimv2:Win32_VideoController]" & vbLf & "Availability=8" & vbLf & "CurrentHorizontalResolution=640" & vbLf & "CurrentVerticalResolution=480" & vbLf
        ' Each value sits just past its limit. 42949672961 bytes is 40 GiB plus one byte, and
        ' 536870913 is 512 MiB plus one, shown as "0.50 GBs". 2000 MHz and a width of 1024 meet
        ' their minimums.
        UseMachine(PassingMachine.Replace("FreeSpace=85899345920", "FreeSpace=42949672961").Replace("TotalPhysicalMemory=4294967296", "TotalPhysicalMemory=536870913").
            Replace("MaxClockSpeed=2400", "MaxClockSpeed=2000").Replace("CurrentHorizontalResolution=1280", "CurrentHorizontalResolution=1024") & ignoredDrive & ignoredController)
        Dim form As MainForm = ShowMainForm()
        Assert.Equal({"OK", "OK", "OK", "OK"}, {Shown(form, "lblFreeSpaceStat"), Shown(form, "lblRAMStat"), Shown(form, "lblProcSpeedStat"), Shown(form, "lblVidResStat")})
        Assert.Equal({"40.00 GBs", "0.50 GBs", "2.00 GHz", "1024 x 1024"}, {Shown(form, "lblFreeSpace"), Shown(form, "lblRAM"), Shown(form, "lblProcSpeed"), Shown(form, "lbLVid")})
        Assert.Equal(0, form.iWarningCountCurrent)

        ' One step lower, at exactly 40 GiB, 512 MiB, 1999 MHz and width 1023, every check warns.
        ' So free space and memory must exceed their limits, while speed and width need only reach
        ' theirs.
        UseMachine(PassingMachine.Replace("FreeSpace=85899345920", "FreeSpace=42949672960").Replace("TotalPhysicalMemory=4294967296", "TotalPhysicalMemory=536870912").
            Replace("MaxClockSpeed=2400", "MaxClockSpeed=1999").Replace("CurrentHorizontalResolution=1280", "CurrentHorizontalResolution=1023") & ignoredController)
        form = ShowMainForm()
        Assert.Equal({"Warning", "Warning", "Warning", "Warning"}, {Shown(form, "lblFreeSpaceStat"), Shown(form, "lblRAMStat"), Shown(form, "lblProcSpeedStat"), Shown(form, "lblVidResStat")})
        Assert.Equal(4, form.iWarningCountCurrent)

        ' The drive measured follows the ProgramFiles variable, so moving it to D: picks the empty
        ' drive.
        System.Environment.SetEnvironmentVariable("ProgramFiles", "D:\Program Files")
        UseMachine(PassingMachine & ignoredDrive)
        form = ShowMainForm()
        Assert.Equal({"0.00 GBs", "Warning"}, {Shown(form, "lblFreeSpace"), Shown(form, "lblFreeSpaceStat")})
    End Sub

    <Fact>
    Public Sub AdminAccountNeedsTheAdministratorsRole()
        Dim form As MainForm = ShowMainForm()
        Assert.Equal({"Yes", "OK"}, {Shown(form, "lblAdminUser"), Shown(form, "lblAdminUserStat")})

        ' A renamed Administrators group still reads Yes, so the result does not rest on that
        ' group's name.
        UseMachine(PassingMachine.Replace("Name=Administrators", "Name=Administratoren"))
        form = ShowMainForm()
        Assert.Equal({"Yes", "OK"}, {Shown(form, "lblAdminUser"), Shown(form, "lblAdminUserStat")})

        ' With no Win32_Group instance at all, the row shows "--" and adds no warning.
        UseMachine(PassingMachine.Replace("[root\cimv2:Win32_Group]", "[root\cimv2:Win32_UserAccount]"))
        form = ShowMainForm()
        Assert.Equal({"--", "--"}, {Shown(form, "lblAdminUser"), Shown(form, "lblAdminUserStat")})
        Assert.Equal(0, form.iWarningCountCurrent)

        ' A principal for another identity lacks the role and warns. The next test's constructor
        ' restores the process's own principal.
        Threading.Thread.CurrentPrincipal = New WindowsPrincipal(New WindowsIdentity("nobody"))
        UseMachine(PassingMachine)
        form = ShowMainForm()
        Assert.Equal({"No", "Warning", "Administrator account required for installation."}, {Shown(form, "lblAdminUser"), Shown(form, "lblAdminUserStat"), Shown(form, "lblAdminUserDetails")})
    End Sub

    <Fact>
    Public Sub UacAndWindowsFirewallWarnOnlyWhenOn()
        ' With both registry values absent, UAC and Windows Firewall read N/A and count as OK.
        Dim form As MainForm = ShowMainForm()
        Assert.Equal({"N/A", "OK", "N/A", "OK"}, {Shown(form, "lblUAC"), Shown(form, "lblUACStat"), Shown(form, "lblWinFW"), Shown(form, "lblWinFWStat")})

        ' Value 1 turns both on, and each counts as a warning. Value 0 reads Off and Disabled,
        ' both OK.
        SetRegistry(UacKey, "EnableLUA", 1)
        SetRegistry(FirewallKey, "EnableFirewall", 1)
        form = ShowMainForm()
        Assert.Equal({"On", "Warning", "Enabled", "Warning"}, {Shown(form, "lblUAC"), Shown(form, "lblUACStat"), Shown(form, "lblWinFW"), Shown(form, "lblWinFWStat")})
        Assert.Equal(2, form.iWarningCountCurrent)

        SetRegistry(UacKey, "EnableLUA", 0)
        SetRegistry(FirewallKey, "EnableFirewall", 0)
        form = ShowMainForm()
        Assert.Equal({"Off", "OK", "Disabled", "OK"}, {Shown(form, "lblUAC"), Shown(form, "lblUACStat"), Shown(form, "lblWinFW"), Shown(form, "lblWinFWStat")})
    End Sub

    <Fact>
    Public Sub ProductStateDigitsDecideTheWarningAndOnlyThreeRowsCount()
        ' There are four antivirus products for three rows, and one spyware product has no
        ' productState line.
        UseMachine(PassingMachine &
            Product("root\SecurityCenter2", "AntiVirusProduct", "Scanning Ten", "397312") &
            Product("root\SecurityCenter2", "AntiVirusProduct", "Scanning Eleven", "397568") &
            Product("root\SecurityCenter2", "AntiVirusProduct", "Idle One", "393472") &
            Product("root\SecurityCenter2", "AntiVirusProduct", "Fourth Product", "397312") &
            Product("root\SecurityCenter2", "AntiSpywareProduct", "Idle Zero", "393216") &
            Product("root\SecurityCenter2", "AntiSpywareProduct", "No State", Nothing))
        Dim form As MainForm
        ' The product with no state raises a modal message box during the check, so the answerer
        ' must already run when the form is shown.
        Using dialogs As New DialogAnswerer("OK")
            form = ShowMainForm()
            Assert.Equal({"Unable to determine Anti Spyware Product status"}, dialogs.Texts)
        End Using

        ' 397312 and 397568 both warn and 393472 does not; these two warnings are the whole count.
        Assert.Equal({"Warning", "Warning", "OK"}, {Shown(form, "lblAVStatus1"), Shown(form, "lblAVStatus2"), Shown(form, "lblAVStatus3")})
        ' 393216 reads Disabled and OK. The missing state reads Undetermined with "--" and adds no
        ' warning.
        Assert.Equal({"Idle Zero", "Disabled", "OK"}, {Shown(form, "lblSWName1"), Shown(form, "lblSWResult1"), Shown(form, "lblSWStatus1")})
        Assert.Equal({"No State", "Undetermined", "--"}, {Shown(form, "lblSWName2"), Shown(form, "lblSWResult2"), Shown(form, "lblSWStatus2")})
        Assert.Equal(2, form.iWarningCountCurrent)
        ' The fourth antivirus product is left out of both the log and ProductList.
        Assert.DoesNotContain(LastLogBlock(), Function(line) line.StartsWith("Anti Virus Product 4"))
        Assert.DoesNotContain(form.ProductList, Function(p) p.ProductName = "Fourth Product")
    End Sub

End Class
