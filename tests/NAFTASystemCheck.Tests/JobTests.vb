Imports System.IO

''' <summary>One test for each of the program's jobs.</summary>
Public Class JobTests
    Inherits ProgramTest

    ''' <summary>
    ''' A log from an earlier run must be gone once the program writes its own. WaitForLog polls 300
    ''' times at 100 ms, about 30 seconds, and returns an empty string on timeout, so the asserts
    ''' fail rather than hang.
    ''' </summary>
    <Fact>
    Public Sub StartRemovesThePreviousLogAndRunsTheFirstCheck()
        File.WriteAllText(LogFile, "previous run" & vbLf)
        Dim program As Process = StartProgram()
        Try
            Dim log As String = WaitForLog()
            Assert.DoesNotContain("previous run", log)
            Assert.Contains("Total System Check Warnings = 0", log)
        Finally
            ' The program keeps running after its check, so it is killed and awaited even when an
            ' assert fails.
            program.Kill()
            program.WaitForExit()
        End Try
    End Sub

    <Fact>
    Public Sub SecondLaunchHandsOverToTheRunningCopy()
        Dim first As Process = StartProgram()
        Try
            Dim log As String = WaitForLog()
            ' The second copy starts only once the first has logged a whole run. It must quit with
            ' exit code 0 within 30 seconds, while the first keeps running and the log stays
            ' exactly as the first run left it.
            Dim second As Process = StartProgram()
            Assert.True(second.WaitForExit(30000), "the second launch kept running")
            Assert.Equal(0, second.ExitCode)
            Assert.False(first.HasExited)
            Assert.Equal(log, File.ReadAllText(LogFile))
        Finally
            first.Kill()
            first.WaitForExit()
        End Try
    End Sub

    <Fact>
    Public Sub SystemCheckFillsEveryRowAndLogsTheRun()
        ' Three warnings are expected: UAC on, the antivirus at 397312 and the third-party
        ' firewall at 266240. EnableFirewall 0 reads Disabled but counts as OK, as does Windows
        ' Defender at 393472.
        UseMachine(PassingMachine &
            Product("root\SecurityCenter2", "AntiVirusProduct", "Microsoft Security Essentials", "397312") &
            Product("root\SecurityCenter2", "AntiSpywareProduct", "Windows Defender", "393472") &
            Product("root\SecurityCenter2", "FirewallProduct", "Comodo Firewall", "266240"))
        SetRegistry(UacKey, "EnableLUA", 1)
        SetRegistry(FirewallKey, "EnableFirewall", 0)

        Dim form As MainForm = ShowMainForm()

        Assert.Equal("Microsoft Windows 7 Professional", Shown(form, "lblWinOS"))
        Assert.Equal("6.1.7601", Shown(form, "lblWinVer"))
        ' 85899345920 bytes divided by 1024 three times is 80, shown as "80.00 GBs". Likewise
        ' 4294967296 gives "4.00 GBs", and MaxClockSpeed 2400 gives "2.40 GHz".
        Assert.Equal("80.00 GBs", Shown(form, "lblFreeSpace"))
        Assert.Equal("4.00 GBs", Shown(form, "lblRAM"))
        Assert.Equal("2.40 GHz", Shown(form, "lblProcSpeed"))
        Assert.Equal("1280 x 1024", Shown(form, "lbLVid"))
        Assert.Equal("Yes", Shown(form, "lblAdminUser"))
        Assert.Equal("On", Shown(form, "lblUAC"))
        Assert.Equal("Disabled", Shown(form, "lblWinFW"))
        Assert.Equal({"Microsoft Security Essentials", "Scanning Enabled", "Warning"}, {Shown(form, "lblAVName1"), Shown(form, "lblAVResult1"), Shown(form, "lblAVStatus1")})
        Assert.Equal({"Windows Defender", "Disabled", "OK"}, {Shown(form, "lblSWName1"), Shown(form, "lblSWResult1"), Shown(form, "lblSWStatus1")})
        Assert.Equal({"Comodo Firewall", "Enabled", "Warning"}, {Shown(form, "lblFWName1"), Shown(form, "lblFWResult1"), Shown(form, "lblFWStatus1")})
        Assert.Equal("3 System warnings identified. Please address and re-run System Check.", Shown(form, "lblResultSummary"))
        Assert.Equal("&Re-Run", Shown(form, "Button1"))
        ' Skip(4) passes the block's first four lines. The Domain Account line is logged but not
        ' counted.
        Assert.Equal({"Operating System: OK", "Operating System Version: OK", "Hard Drive Free Space: OK", "Memory (RAM): OK",
                      "Processor Speed: OK", "Video Resolution: OK", "Admin Account: OK", "User Account Control (UAC): Warning",
                      "Domain Account: OK (Informational Only. Not included in warning count.)", "Windows Firewall: OK",
                      "Anti Virus Product 1: Warning", "Anti Spyware Product 1: OK", "3rd-Party Firewall Product 1: Warning",
                      "Total System Check Warnings = 3", "System Check Warnings Addressed = 0"}, LastLogBlock().Skip(4))
    End Sub

    <Fact>
    Public Sub ReRunCountsAddressedWarningsAndProductsTheUserDisabled()
        UseMachine(PassingMachine & Product("root\SecurityCenter2", "AntiVirusProduct", "Norton AntiVirus", "397312"))
        SetRegistry(UacKey, "EnableLUA", 1)
        Dim form As MainForm = ShowMainForm()
        ' The machine changes after the first run, so the click re-runs with UAC off and Norton at
        ' 393472, both OK.
        UseMachine(PassingMachine & Product("root\SecurityCenter2", "AntiVirusProduct", "Norton AntiVirus", "393472"))
        SetRegistry(UacKey, "EnableLUA", 0)

        Click(form, "Button1")

        ' Skip(15) leaves just the two totals, after four header lines, ten check lines and the
        ' one product line.
        Assert.Equal({"Total System Check Warnings = 0", "System Check Warnings Addressed = 2"}, LastLogBlock().Skip(15))
        ' Only rows that went from on to off between the runs are marked UserDisabled.
        Assert.Equal({"User Account Control (UAC)", "Norton AntiVirus"}, form.ProductList.Where(Function(p) p.UserDisabled).Select(Function(p) p.ProductName))
    End Sub

    <Fact>
    Public Sub FinishAfterAPassingRunAsksForTheDvdAndCloses()
        Dim form As MainForm = ShowMainForm()
        Assert.Equal("&Finish", Shown(form, "Button1"))
        Assert.False(form.Controls.Find("Button2", True)(0).Visible)

        ' The message box is modal, so Click returns only after the answerer's timer presses OK.
        Using dialogs As New DialogAnswerer("OK")
            Click(form, "Button1")
            Assert.Equal({"Please insert ESI 2.0 DVD #1 to continue installation."}, dialogs.Texts)
        End Using
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub ContinueWithWarningsConfirmsThenRemindsOfDisabledProducts()
        ' There are two warnings: the Comodo firewall and Windows Firewall turned on.
        UseMachine(PassingMachine & Product("root\SecurityCenter2", "FirewallProduct", "Comodo Firewall", "266240"))
        SetRegistry(FirewallKey, "EnableFirewall", 1)
        Dim form As MainForm = ShowMainForm()
        Using dialogs As New DialogAnswerer("Cancel")
            Click(form, "Button2")
            Assert.Equal({"There are still 2 System warnings present. Click OK to continue with ESI 2.0 installation. Click Cancel to return to System Check."}, dialogs.Texts)
        End Using
        Assert.True(form.Visible)

        ' After Windows Firewall is turned off and the check re-runs, one warning remains. Button2
        ' still asks for confirmation before the reminder, so the answerer needs an OK for each
        ' dialog.
        SetRegistry(FirewallKey, "EnableFirewall", 0)
        Click(form, "Button1")
        Using dialogs As New DialogAnswerer("OK", "OK")
            Click(form, "Button2")
            Assert.Equal(2, dialogs.Texts.Count)
            Assert.Contains("REMINDER: System Check has detected that you have disabled the following products:" & vbNewLine & vbNewLine & vbTab & "Windows Firewall" & vbNewLine, dialogs.Texts(1))
        End Using
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub InfoLinkShowsTheCheckTextWithTheProductName()
        UseMachine(PassingMachine & Product("root\SecurityCenter2", "AntiVirusProduct", "Norton AntiVirus", "397312"))
        Dim form As MainForm = ShowMainForm()
        Using dialogs As New DialogAnswerer("Close")
            ' The pop-up must carry the product name in place of the AVPROD placeholder.
            ClickLink(form, "lblAVInfo1")
            Assert.Single(dialogs.Texts)
            Assert.Contains("Norton AntiVirus", dialogs.Texts(0))
            Assert.DoesNotContain("AVPROD", dialogs.Texts(0))
        End Using
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) f.Modal)
    End Sub

End Class
